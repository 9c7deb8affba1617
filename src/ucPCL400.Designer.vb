<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPCL400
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
        Me.UcSorts1 = New TalnoLio.ucSorts()
        Me.pageMain = New System.Windows.Forms.TabPage()
        Me.grpGroupBox = New System.Windows.Forms.GroupBox()
        Me.lblSelAccts = New System.Windows.Forms.Label()
        Me.qcboSelAccts = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.qtxtPayTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblEmployer = New System.Windows.Forms.Label()
        Me.lblSortBy = New System.Windows.Forms.Label()
        Me.lblReptName = New System.Windows.Forms.Label()
        Me.qtxtReportName = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcboSortBy = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.tabSelections = New System.Windows.Forms.TabControl()
        Me.pageAccts = New System.Windows.Forms.TabPage()
        Me.UcAccountSelection1 = New TalnoLio.ucAccountSelection()
        Me.pageSort.SuspendLayout()
        Me.pageMain.SuspendLayout()
        Me.grpGroupBox.SuspendLayout()
        Me.tabSelections.SuspendLayout()
        Me.pageAccts.SuspendLayout()
        Me.SuspendLayout()
        '
        'pageSort
        '
        Me.pageSort.BackColor = System.Drawing.Color.Transparent
        Me.pageSort.Controls.Add(Me.UcSorts1)
        Me.pageSort.Location = New System.Drawing.Point(4, 22)
        Me.pageSort.Name = "pageSort"
        Me.pageSort.Padding = New System.Windows.Forms.Padding(3)
        Me.pageSort.Size = New System.Drawing.Size(748, 423)
        Me.pageSort.TabIndex = 1
        Me.pageSort.Text = "Sorts"
        Me.pageSort.UseVisualStyleBackColor = True
        '
        'UcSorts1
        '
        Me.UcSorts1.BalSheetOnly = False
        Me.UcSorts1.Location = New System.Drawing.Point(11, 11)
        Me.UcSorts1.Name = "UcSorts1"
        Me.UcSorts1.ReportTitle = ""
        Me.UcSorts1.ShowBreak = False
        Me.UcSorts1.ShowRollups = False
        Me.UcSorts1.Size = New System.Drawing.Size(722, 411)
        Me.UcSorts1.TabIndex = 0
        '
        'pageMain
        '
        Me.pageMain.BackColor = System.Drawing.Color.Transparent
        Me.pageMain.Controls.Add(Me.grpGroupBox)
        Me.pageMain.Location = New System.Drawing.Point(4, 22)
        Me.pageMain.Name = "pageMain"
        Me.pageMain.Padding = New System.Windows.Forms.Padding(3)
        Me.pageMain.Size = New System.Drawing.Size(748, 423)
        Me.pageMain.TabIndex = 0
        Me.pageMain.Text = "Main Selection"
        Me.pageMain.UseVisualStyleBackColor = True
        '
        'grpGroupBox
        '
        Me.grpGroupBox.Controls.Add(Me.lblSelAccts)
        Me.grpGroupBox.Controls.Add(Me.qcboSelAccts)
        Me.grpGroupBox.Controls.Add(Me.Label1)
        Me.grpGroupBox.Controls.Add(Me.qtxtPayTo)
        Me.grpGroupBox.Controls.Add(Me.qtxtPayFrom)
        Me.grpGroupBox.Controls.Add(Me.lblEmployer)
        Me.grpGroupBox.Controls.Add(Me.lblSortBy)
        Me.grpGroupBox.Controls.Add(Me.lblReptName)
        Me.grpGroupBox.Controls.Add(Me.qtxtReportName)
        Me.grpGroupBox.Controls.Add(Me.qcboSortBy)
        Me.grpGroupBox.Location = New System.Drawing.Point(6, 6)
        Me.grpGroupBox.Name = "grpGroupBox"
        Me.grpGroupBox.Size = New System.Drawing.Size(560, 348)
        Me.grpGroupBox.TabIndex = 4
        Me.grpGroupBox.TabStop = False
        '
        'lblSelAccts
        '
        Me.lblSelAccts.AutoSize = True
        Me.lblSelAccts.Location = New System.Drawing.Point(114, 122)
        Me.lblSelAccts.Name = "lblSelAccts"
        Me.lblSelAccts.Size = New System.Drawing.Size(91, 13)
        Me.lblSelAccts.TabIndex = 191
        Me.lblSelAccts.Text = "Select Accounts :"
        '
        'qcboSelAccts
        '
        Me.qcboSelAccts.AssociateLabel = Nothing
        Me.qcboSelAccts.AssociateLabelAutoSize = False
        Me.qcboSelAccts.AssociateLabelHighlightOnFocus = False
        Me.qcboSelAccts.AssociateLabelPadding = 0
        Me.qcboSelAccts.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboSelAccts.AssociateLabelText = Nothing
        Me.qcboSelAccts.BackColor = System.Drawing.Color.White
        Me.qcboSelAccts.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboSelAccts.Editable = True
        Me.qcboSelAccts.FormattingEnabled = True
        Me.qcboSelAccts.GrowOnGotFocus = False
        Me.qcboSelAccts.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcboSelAccts.HasAssociateLabel = False
        Me.qcboSelAccts.IsMasterFile = False
        Me.qcboSelAccts.Items.AddRange(New Object() {"Y", "N"})
        Me.qcboSelAccts.Location = New System.Drawing.Point(221, 119)
        Me.qcboSelAccts.Name = "qcboSelAccts"
        Me.qcboSelAccts.Size = New System.Drawing.Size(44, 21)
        Me.qcboSelAccts.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(98, 66)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(107, 13)
        Me.Label1.TabIndex = 185
        Me.Label1.Text = "To Payable Number :"
        '
        'qtxtPayTo
        '
        Me.qtxtPayTo.AllowNegativeNumbers = False
        Me.qtxtPayTo.AssociateLabel = Nothing
        Me.qtxtPayTo.AssociateLabelAutoSize = False
        Me.qtxtPayTo.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTo.AssociateLabelPadding = 0
        Me.qtxtPayTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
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
        Me.qtxtPayTo.Location = New System.Drawing.Point(221, 62)
        Me.qtxtPayTo.MaxLength = 6
        Me.qtxtPayTo.MoneyPrecision = CType(2, Byte)
        Me.qtxtPayTo.Name = "qtxtPayTo"
        Me.qtxtPayTo.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPayTo.TabIndex = 2
        '
        'qtxtPayFrom
        '
        Me.qtxtPayFrom.AllowNegativeNumbers = False
        Me.qtxtPayFrom.AssociateLabel = Nothing
        Me.qtxtPayFrom.AssociateLabelAutoSize = False
        Me.qtxtPayFrom.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayFrom.AssociateLabelPadding = 0
        Me.qtxtPayFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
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
        Me.qtxtPayFrom.Location = New System.Drawing.Point(221, 33)
        Me.qtxtPayFrom.MaxLength = 6
        Me.qtxtPayFrom.MoneyPrecision = CType(2, Byte)
        Me.qtxtPayFrom.Name = "qtxtPayFrom"
        Me.qtxtPayFrom.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPayFrom.TabIndex = 1
        '
        'lblEmployer
        '
        Me.lblEmployer.AutoSize = True
        Me.lblEmployer.Location = New System.Drawing.Point(88, 37)
        Me.lblEmployer.Name = "lblEmployer"
        Me.lblEmployer.Size = New System.Drawing.Size(117, 13)
        Me.lblEmployer.TabIndex = 182
        Me.lblEmployer.Text = "From Payable Number :"
        '
        'lblSortBy
        '
        Me.lblSortBy.AutoSize = True
        Me.lblSortBy.Location = New System.Drawing.Point(128, 152)
        Me.lblSortBy.Name = "lblSortBy"
        Me.lblSortBy.Size = New System.Drawing.Size(77, 13)
        Me.lblSortBy.TabIndex = 63
        Me.lblSortBy.Text = "Detail Sort By :"
        '
        'lblReptName
        '
        Me.lblReptName.AutoSize = True
        Me.lblReptName.Location = New System.Drawing.Point(137, 95)
        Me.lblReptName.Name = "lblReptName"
        Me.lblReptName.Size = New System.Drawing.Size(68, 13)
        Me.lblReptName.TabIndex = 62
        Me.lblReptName.Text = "Report Title :"
        '
        'qtxtReportName
        '
        Me.qtxtReportName.AllowNegativeNumbers = False
        Me.qtxtReportName.AssociateLabel = Nothing
        Me.qtxtReportName.AssociateLabelAutoSize = False
        Me.qtxtReportName.AssociateLabelHighlightOnFocus = False
        Me.qtxtReportName.AssociateLabelPadding = 0
        Me.qtxtReportName.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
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
        Me.qtxtReportName.Location = New System.Drawing.Point(221, 91)
        Me.qtxtReportName.MaxLength = 30
        Me.qtxtReportName.MoneyPrecision = CType(2, Byte)
        Me.qtxtReportName.Name = "qtxtReportName"
        Me.qtxtReportName.Size = New System.Drawing.Size(288, 20)
        Me.qtxtReportName.TabIndex = 3
        '
        'qcboSortBy
        '
        Me.qcboSortBy.AssociateLabel = Nothing
        Me.qcboSortBy.AssociateLabelAutoSize = False
        Me.qcboSortBy.AssociateLabelHighlightOnFocus = False
        Me.qcboSortBy.AssociateLabelPadding = 0
        Me.qcboSortBy.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboSortBy.AssociateLabelText = Nothing
        Me.qcboSortBy.BackColor = System.Drawing.Color.White
        Me.qcboSortBy.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboSortBy.Editable = True
        Me.qcboSortBy.FormattingEnabled = True
        Me.qcboSortBy.GrowOnGotFocus = False
        Me.qcboSortBy.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcboSortBy.HasAssociateLabel = False
        Me.qcboSortBy.IsMasterFile = False
        Me.qcboSortBy.Items.AddRange(New Object() {"1 - Payable Number", "2 - Vendor Name"})
        Me.qcboSortBy.Location = New System.Drawing.Point(221, 148)
        Me.qcboSortBy.Name = "qcboSortBy"
        Me.qcboSortBy.Size = New System.Drawing.Size(130, 21)
        Me.qcboSortBy.TabIndex = 5
        '
        'tabSelections
        '
        Me.tabSelections.Controls.Add(Me.pageMain)
        Me.tabSelections.Controls.Add(Me.pageSort)
        Me.tabSelections.Controls.Add(Me.pageAccts)
        Me.tabSelections.Location = New System.Drawing.Point(16, 13)
        Me.tabSelections.Name = "tabSelections"
        Me.tabSelections.SelectedIndex = 0
        Me.tabSelections.Size = New System.Drawing.Size(756, 449)
        Me.tabSelections.TabIndex = 173
        '
        'pageAccts
        '
        Me.pageAccts.Controls.Add(Me.UcAccountSelection1)
        Me.pageAccts.Location = New System.Drawing.Point(4, 22)
        Me.pageAccts.Name = "pageAccts"
        Me.pageAccts.Padding = New System.Windows.Forms.Padding(3)
        Me.pageAccts.Size = New System.Drawing.Size(748, 423)
        Me.pageAccts.TabIndex = 2
        Me.pageAccts.Text = "Accounts"
        Me.pageAccts.UseVisualStyleBackColor = True
        '
        'UcAccountSelection1
        '
        Me.UcAccountSelection1.DoSort = False
        Me.UcAccountSelection1.Enabled = False
        Me.UcAccountSelection1.Location = New System.Drawing.Point(0, 0)
        Me.UcAccountSelection1.Name = "UcAccountSelection1"
        Me.UcAccountSelection1.Size = New System.Drawing.Size(745, 415)
        Me.UcAccountSelection1.TabIndex = 0
        '
        'ucPCL400
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tabSelections)
        Me.Name = "ucPCL400"
        Me.Size = New System.Drawing.Size(780, 479)
        Me.pageSort.ResumeLayout(False)
        Me.pageMain.ResumeLayout(False)
        Me.grpGroupBox.ResumeLayout(False)
        Me.grpGroupBox.PerformLayout()
        Me.tabSelections.ResumeLayout(False)
        Me.pageAccts.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pageSort As System.Windows.Forms.TabPage
    Friend WithEvents pageMain As System.Windows.Forms.TabPage
    Friend WithEvents grpGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents qtxtPayTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblEmployer As System.Windows.Forms.Label
    Friend WithEvents lblSortBy As System.Windows.Forms.Label
    Friend WithEvents lblReptName As System.Windows.Forms.Label
    Friend WithEvents qtxtReportName As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qcboSortBy As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents tabSelections As System.Windows.Forms.TabControl
    Friend WithEvents lblSelAccts As System.Windows.Forms.Label
    Friend WithEvents qcboSelAccts As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents pageAccts As System.Windows.Forms.TabPage
    Friend WithEvents UcAccountSelection1 As TalnoLio.ucAccountSelection
    Friend WithEvents UcSorts1 As TalnoLio.ucSorts

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPCL200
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
        Me.grpGroupBox = New System.Windows.Forms.GroupBox()
        Me.qcboBatchStatus = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtxtBatchTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblBatchTo = New System.Windows.Forms.Label()
        Me.lblDash = New System.Windows.Forms.Label()
        Me.lblDateRange = New System.Windows.Forms.Label()
        Me.qdatPOFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qtxtBatchFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.qtxtPayTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qdatPOTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.qtxtPayFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtReportName = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcboSortBy = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblEmployer = New System.Windows.Forms.Label()
        Me.lblSortBy = New System.Windows.Forms.Label()
        Me.lblReptName = New System.Windows.Forms.Label()
        Me.grpGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpGroupBox
        '
        Me.grpGroupBox.Controls.Add(Me.qcboBatchStatus)
        Me.grpGroupBox.Controls.Add(Me.qtxtBatchTo)
        Me.grpGroupBox.Controls.Add(Me.Label3)
        Me.grpGroupBox.Controls.Add(Me.lblBatchTo)
        Me.grpGroupBox.Controls.Add(Me.lblDash)
        Me.grpGroupBox.Controls.Add(Me.lblDateRange)
        Me.grpGroupBox.Controls.Add(Me.qdatPOFrom)
        Me.grpGroupBox.Controls.Add(Me.qtxtBatchFrom)
        Me.grpGroupBox.Controls.Add(Me.Label2)
        Me.grpGroupBox.Controls.Add(Me.qtxtPayTo)
        Me.grpGroupBox.Controls.Add(Me.qdatPOTo)
        Me.grpGroupBox.Controls.Add(Me.Label4)
        Me.grpGroupBox.Controls.Add(Me.qtxtPayFrom)
        Me.grpGroupBox.Controls.Add(Me.qtxtReportName)
        Me.grpGroupBox.Controls.Add(Me.qcboSortBy)
        Me.grpGroupBox.Controls.Add(Me.lblEmployer)
        Me.grpGroupBox.Controls.Add(Me.lblSortBy)
        Me.grpGroupBox.Controls.Add(Me.lblReptName)
        Me.grpGroupBox.Location = New System.Drawing.Point(15, 14)
        Me.grpGroupBox.Name = "grpGroupBox"
        Me.grpGroupBox.Size = New System.Drawing.Size(574, 227)
        Me.grpGroupBox.TabIndex = 3
        Me.grpGroupBox.TabStop = False
        '
        'qcboBatchStatus
        '
        Me.qcboBatchStatus.AssociateLabel = Nothing
        Me.qcboBatchStatus.AssociateLabelAutoSize = False
        Me.qcboBatchStatus.AssociateLabelHighlightOnFocus = False
        Me.qcboBatchStatus.AssociateLabelPadding = 0
        Me.qcboBatchStatus.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCapLblTopLeft
        Me.qcboBatchStatus.AssociateLabelText = Nothing
        Me.qcboBatchStatus.BackColor = System.Drawing.Color.White
        Me.qcboBatchStatus.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboBatchStatus.Editable = True
        Me.qcboBatchStatus.FormattingEnabled = True
        Me.qcboBatchStatus.GrowOnGotFocus = False
        Me.qcboBatchStatus.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.qGrowOnGotFocusNoShrink
        Me.qcboBatchStatus.HasAssociateLabel = False
        Me.qcboBatchStatus.IsMasterFile = False
        Me.qcboBatchStatus.Items.AddRange(New Object() {"A – All batches", "C – Closed  ", "H – Held ", "O – Open ", "P – Paid ", "R – Released ", "V – Void ", "X – Control "})
        Me.qcboBatchStatus.Location = New System.Drawing.Point(203, 126)
        Me.qcboBatchStatus.Name = "qcboBatchStatus"
        Me.qcboBatchStatus.Size = New System.Drawing.Size(229, 21)
        Me.qcboBatchStatus.TabIndex = 7
        '
        'qtxtBatchTo
        '
        Me.qtxtBatchTo.AllowNegativeNumbers = False
        Me.qtxtBatchTo.AssociateLabel = Nothing
        Me.qtxtBatchTo.AssociateLabelAutoSize = False
        Me.qtxtBatchTo.AssociateLabelHighlightOnFocus = False
        Me.qtxtBatchTo.AssociateLabelPadding = 0
        Me.qtxtBatchTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCapLblTopLeft
        Me.qtxtBatchTo.AssociateLabelText = Nothing
        Me.qtxtBatchTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBatchTo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBatchTo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBatchTo.ChangeBackColorOnFocus = True
        Me.qtxtBatchTo.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qNone
        Me.qtxtBatchTo.Editable = True
        Me.qtxtBatchTo.EnforceLowerCase = False
        Me.qtxtBatchTo.EnforceNormalCase = False
        Me.qtxtBatchTo.EnforceUpperCase = False
        Me.qtxtBatchTo.HasAssociateLabel = False
        Me.qtxtBatchTo.Location = New System.Drawing.Point(203, 179)
        Me.qtxtBatchTo.MaxLength = 4
        Me.qtxtBatchTo.MoneyPrecision = 2
        Me.qtxtBatchTo.Name = "qtxtBatchTo"
        Me.qtxtBatchTo.Size = New System.Drawing.Size(64, 20)
        Me.qtxtBatchTo.TabIndex = 9
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(123, 130)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 13)
        Me.Label3.TabIndex = 192
        Me.Label3.Text = "Batch Status :"
        '
        'lblBatchTo
        '
        Me.lblBatchTo.AutoSize = True
        Me.lblBatchTo.Location = New System.Drawing.Point(140, 183)
        Me.lblBatchTo.Name = "lblBatchTo"
        Me.lblBatchTo.Size = New System.Drawing.Size(57, 13)
        Me.lblBatchTo.TabIndex = 190
        Me.lblBatchTo.Text = "To Batch :"
        '
        'lblDash
        '
        Me.lblDash.AutoSize = True
        Me.lblDash.Location = New System.Drawing.Point(306, 51)
        Me.lblDash.Name = "lblDash"
        Me.lblDash.Size = New System.Drawing.Size(16, 13)
        Me.lblDash.TabIndex = 187
        Me.lblDash.Text = " - "
        '
        'lblDateRange
        '
        Me.lblDateRange.AutoSize = True
        Me.lblDateRange.Location = New System.Drawing.Point(86, 51)
        Me.lblDateRange.Name = "lblDateRange"
        Me.lblDateRange.Size = New System.Drawing.Size(111, 13)
        Me.lblDateRange.TabIndex = 186
        Me.lblDateRange.Text = "Date Entered Range :"
        Me.lblDateRange.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qdatPOFrom
        '
        Me.qdatPOFrom.AssociateLabel = Nothing
        Me.qdatPOFrom.AssociateLabelAutoSize = False
        Me.qdatPOFrom.AssociateLabelHighlightOnFocus = False
        Me.qdatPOFrom.AssociateLabelPadding = 0
        Me.qdatPOFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCapLblTopLeft
        Me.qdatPOFrom.AssociateLabelText = Nothing
        Me.qdatPOFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatPOFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdatPOFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.qDateOnErrorDoNothing
        Me.qdatPOFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.qDate4
        Me.qdatPOFrom.Editable = True
        Me.qdatPOFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatPOFrom.HasAssociateLabel = False
        Me.qdatPOFrom.Location = New System.Drawing.Point(203, 47)
        Me.qdatPOFrom.Name = "qdatPOFrom"
        Me.qdatPOFrom.ShowCheckBox = True
        Me.qdatPOFrom.Size = New System.Drawing.Size(99, 20)
        Me.qdatPOFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.qDatePickerVariableDayMonth
        Me.qdatPOFrom.TabIndex = 2
        Me.qdatPOFrom.TabStop = False
        Me.qdatPOFrom.Value = New Date(2009, 5, 4, 0, 0, 0, 0)
        '
        'qtxtBatchFrom
        '
        Me.qtxtBatchFrom.AllowNegativeNumbers = False
        Me.qtxtBatchFrom.AssociateLabel = Nothing
        Me.qtxtBatchFrom.AssociateLabelAutoSize = False
        Me.qtxtBatchFrom.AssociateLabelHighlightOnFocus = False
        Me.qtxtBatchFrom.AssociateLabelPadding = 0
        Me.qtxtBatchFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCapLblTopLeft
        Me.qtxtBatchFrom.AssociateLabelText = Nothing
        Me.qtxtBatchFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBatchFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBatchFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBatchFrom.ChangeBackColorOnFocus = True
        Me.qtxtBatchFrom.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qNone
        Me.qtxtBatchFrom.Editable = True
        Me.qtxtBatchFrom.EnforceLowerCase = False
        Me.qtxtBatchFrom.EnforceNormalCase = False
        Me.qtxtBatchFrom.EnforceUpperCase = False
        Me.qtxtBatchFrom.HasAssociateLabel = False
        Me.qtxtBatchFrom.Location = New System.Drawing.Point(203, 153)
        Me.qtxtBatchFrom.MaxLength = 4
        Me.qtxtBatchFrom.MoneyPrecision = 2
        Me.qtxtBatchFrom.Name = "qtxtBatchFrom"
        Me.qtxtBatchFrom.Size = New System.Drawing.Size(64, 20)
        Me.qtxtBatchFrom.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(294, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(10, 13)
        Me.Label2.TabIndex = 181
        Me.Label2.Text = "-"
        '
        'qtxtPayTo
        '
        Me.qtxtPayTo.AllowNegativeNumbers = False
        Me.qtxtPayTo.AssociateLabel = Nothing
        Me.qtxtPayTo.AssociateLabelAutoSize = False
        Me.qtxtPayTo.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTo.AssociateLabelPadding = 0
        Me.qtxtPayTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCapLblTopLeft
        Me.qtxtPayTo.AssociateLabelText = Nothing
        Me.qtxtPayTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTo.ChangeBackColorOnFocus = True
        Me.qtxtPayTo.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qNone
        Me.qtxtPayTo.Editable = True
        Me.qtxtPayTo.EnforceLowerCase = False
        Me.qtxtPayTo.EnforceNormalCase = False
        Me.qtxtPayTo.EnforceUpperCase = False
        Me.qtxtPayTo.HasAssociateLabel = False
        Me.qtxtPayTo.Location = New System.Drawing.Point(310, 73)
        Me.qtxtPayTo.MaxLength = 6
        Me.qtxtPayTo.MoneyPrecision = 2
        Me.qtxtPayTo.Name = "qtxtPayTo"
        Me.qtxtPayTo.Size = New System.Drawing.Size(86, 20)
        Me.qtxtPayTo.TabIndex = 5
        '
        'qdatPOTo
        '
        Me.qdatPOTo.AssociateLabel = Nothing
        Me.qdatPOTo.AssociateLabelAutoSize = False
        Me.qdatPOTo.AssociateLabelHighlightOnFocus = False
        Me.qdatPOTo.AssociateLabelPadding = 0
        Me.qdatPOTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCapLblTopLeft
        Me.qdatPOTo.AssociateLabelText = Nothing
        Me.qdatPOTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatPOTo.CustomFormat = "MM/dd/yyyy"
        Me.qdatPOTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.qDateOnErrorDoNothing
        Me.qdatPOTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.qDate4
        Me.qdatPOTo.Editable = True
        Me.qdatPOTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatPOTo.HasAssociateLabel = False
        Me.qdatPOTo.Location = New System.Drawing.Point(326, 47)
        Me.qdatPOTo.Name = "qdatPOTo"
        Me.qdatPOTo.ShowCheckBox = True
        Me.qdatPOTo.Size = New System.Drawing.Size(99, 20)
        Me.qdatPOTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.qDatePickerVariableDayMonth
        Me.qdatPOTo.TabIndex = 3
        Me.qdatPOTo.TabStop = False
        Me.qdatPOTo.Value = New Date(2009, 5, 4, 0, 0, 0, 0)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(130, 157)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 13)
        Me.Label4.TabIndex = 182
        Me.Label4.Text = "From Batch :"
        '
        'qtxtPayFrom
        '
        Me.qtxtPayFrom.AllowNegativeNumbers = False
        Me.qtxtPayFrom.AssociateLabel = Nothing
        Me.qtxtPayFrom.AssociateLabelAutoSize = False
        Me.qtxtPayFrom.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayFrom.AssociateLabelPadding = 0
        Me.qtxtPayFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCapLblTopLeft
        Me.qtxtPayFrom.AssociateLabelText = Nothing
        Me.qtxtPayFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayFrom.ChangeBackColorOnFocus = True
        Me.qtxtPayFrom.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qNone
        Me.qtxtPayFrom.Editable = True
        Me.qtxtPayFrom.EnforceLowerCase = False
        Me.qtxtPayFrom.EnforceNormalCase = False
        Me.qtxtPayFrom.EnforceUpperCase = False
        Me.qtxtPayFrom.HasAssociateLabel = False
        Me.qtxtPayFrom.Location = New System.Drawing.Point(203, 73)
        Me.qtxtPayFrom.MaxLength = 6
        Me.qtxtPayFrom.MoneyPrecision = 2
        Me.qtxtPayFrom.Name = "qtxtPayFrom"
        Me.qtxtPayFrom.Size = New System.Drawing.Size(86, 20)
        Me.qtxtPayFrom.TabIndex = 4
        '
        'qtxtReportName
        '
        Me.qtxtReportName.AllowNegativeNumbers = False
        Me.qtxtReportName.AssociateLabel = Nothing
        Me.qtxtReportName.AssociateLabelAutoSize = False
        Me.qtxtReportName.AssociateLabelHighlightOnFocus = False
        Me.qtxtReportName.AssociateLabelPadding = 0
        Me.qtxtReportName.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCapLblTopLeft
        Me.qtxtReportName.AssociateLabelText = Nothing
        Me.qtxtReportName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReportName.ChangeBackColorOnFocus = True
        Me.qtxtReportName.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qNone
        Me.qtxtReportName.Editable = True
        Me.qtxtReportName.EnforceLowerCase = False
        Me.qtxtReportName.EnforceNormalCase = False
        Me.qtxtReportName.EnforceUpperCase = False
        Me.qtxtReportName.HasAssociateLabel = False
        Me.qtxtReportName.Location = New System.Drawing.Point(203, 21)
        Me.qtxtReportName.MaxLength = 30
        Me.qtxtReportName.MoneyPrecision = 2
        Me.qtxtReportName.Name = "qtxtReportName"
        Me.qtxtReportName.Size = New System.Drawing.Size(288, 20)
        Me.qtxtReportName.TabIndex = 1
        '
        'qcboSortBy
        '
        Me.qcboSortBy.AssociateLabel = Nothing
        Me.qcboSortBy.AssociateLabelAutoSize = False
        Me.qcboSortBy.AssociateLabelHighlightOnFocus = False
        Me.qcboSortBy.AssociateLabelPadding = 0
        Me.qcboSortBy.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCapLblTopLeft
        Me.qcboSortBy.AssociateLabelText = Nothing
        Me.qcboSortBy.BackColor = System.Drawing.Color.White
        Me.qcboSortBy.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboSortBy.Editable = True
        Me.qcboSortBy.FormattingEnabled = True
        Me.qcboSortBy.GrowOnGotFocus = False
        Me.qcboSortBy.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.qGrowOnGotFocusNoShrink
        Me.qcboSortBy.HasAssociateLabel = False
        Me.qcboSortBy.IsMasterFile = False
        Me.qcboSortBy.Items.AddRange(New Object() {"1 - Date Entered, EP Number", "2 - Date Entered, Vendor Name", "3 - Payable Number Only", "4 - Vendor Name Only"})
        Me.qcboSortBy.Location = New System.Drawing.Point(203, 99)
        Me.qcboSortBy.Name = "qcboSortBy"
        Me.qcboSortBy.Size = New System.Drawing.Size(229, 21)
        Me.qcboSortBy.TabIndex = 6
        '
        'lblEmployer
        '
        Me.lblEmployer.AutoSize = True
        Me.lblEmployer.Location = New System.Drawing.Point(71, 77)
        Me.lblEmployer.Name = "lblEmployer"
        Me.lblEmployer.Size = New System.Drawing.Size(126, 13)
        Me.lblEmployer.TabIndex = 175
        Me.lblEmployer.Text = "Payable Number Range :"
        '
        'lblSortBy
        '
        Me.lblSortBy.AutoSize = True
        Me.lblSortBy.Location = New System.Drawing.Point(150, 103)
        Me.lblSortBy.Name = "lblSortBy"
        Me.lblSortBy.Size = New System.Drawing.Size(47, 13)
        Me.lblSortBy.TabIndex = 63
        Me.lblSortBy.Text = "Sort By :"
        '
        'lblReptName
        '
        Me.lblReptName.AutoSize = True
        Me.lblReptName.Location = New System.Drawing.Point(129, 25)
        Me.lblReptName.Name = "lblReptName"
        Me.lblReptName.Size = New System.Drawing.Size(68, 13)
        Me.lblReptName.TabIndex = 62
        Me.lblReptName.Text = "Report Title :"
        '
        'ucPCL200
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpGroupBox)
        Me.Name = "ucPCL200"
        Me.Size = New System.Drawing.Size(615, 268)
        Me.grpGroupBox.ResumeLayout(False)
        Me.grpGroupBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents qcboBatchStatus As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qtxtBatchTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblDash As System.Windows.Forms.Label
    Friend WithEvents lblBatchTo As System.Windows.Forms.Label
    Friend WithEvents qdatPOFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents lblDateRange As System.Windows.Forms.Label
    Friend WithEvents qtxtBatchFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qdatPOTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents qtxtPayTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents qtxtPayFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtReportName As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qcboSortBy As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblEmployer As System.Windows.Forms.Label
    Friend WithEvents lblSortBy As System.Windows.Forms.Label
    Friend WithEvents lblReptName As System.Windows.Forms.Label

End Class

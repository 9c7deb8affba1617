<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAPFLOAT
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
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qdateDateTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdateDateFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.qtxtAmount = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtDesc = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qchkCreateTransfer = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdateTransferDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TeltanorLabel22
        '
        Me.TeltanorLabel22.AutoSize = True
        Me.TeltanorLabel22.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel22.BorderWidth = 1.3!
        Me.TeltanorLabel22.Location = New System.Drawing.Point(102, 56)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(65, 13)
        Me.TeltanorLabel22.TabIndex = 323
        Me.TeltanorLabel22.Text = "Report Title:"
        Me.TeltanorLabel22.WillDrawBorder = True
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle.AssociateLabel = Nothing
        Me.qtxtBxRpTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBxRpTitle.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Any
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(173, 53)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = 2
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(460, 20)
        Me.qtxtBxRpTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxRpTitle.StripTabsFromClipboardText = True
        Me.qtxtBxRpTitle.TabIndex = 322
        '
        'qdateDateTo
        '
        Me.qdateDateTo.AssociateLabel = Nothing
        Me.qdateDateTo.AssociateLabelAutoSize = False
        Me.qdateDateTo.AssociateLabelHighlightOnFocus = False
        Me.qdateDateTo.AssociateLabelPadding = 0
        Me.qdateDateTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdateDateTo.AssociateLabelText = Nothing
        Me.qdateDateTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateDateTo.ChangeBackColorOnFocus = True
        Me.qdateDateTo.CustomFormat = "MM/dd/yyyy"
        Me.qdateDateTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.SelectDefaultDate
        Me.qdateDateTo.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.qdateDateTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.LegacyCurrentCenturyDate
        Me.qdateDateTo.Editable = True
        Me.qdateDateTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateDateTo.HasAssociateLabel = False
        Me.qdateDateTo.Location = New System.Drawing.Point(357, 79)
        Me.qdateDateTo.Name = "qdateDateTo"
        Me.qdateDateTo.Size = New System.Drawing.Size(98, 20)
        Me.qdateDateTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Normal
        Me.qdateDateTo.TabIndex = 325
        Me.qdateDateTo.TabStop = False
        Me.qdateDateTo.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = True
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = 1.3!
        Me.TeltanorLabel5.Location = New System.Drawing.Point(302, 83)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(49, 13)
        Me.TeltanorLabel5.TabIndex = 327
        Me.TeltanorLabel5.Text = "Date To:"
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.AutoSize = True
        Me.TeltanorLabel6.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel6.BorderWidth = 1.3!
        Me.TeltanorLabel6.Location = New System.Drawing.Point(108, 83)
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.Size = New System.Drawing.Size(59, 13)
        Me.TeltanorLabel6.TabIndex = 326
        Me.TeltanorLabel6.Text = "Date From:"
        Me.TeltanorLabel6.WillDrawBorder = True
        '
        'qdateDateFrom
        '
        Me.qdateDateFrom.AssociateLabel = Nothing
        Me.qdateDateFrom.AssociateLabelAutoSize = False
        Me.qdateDateFrom.AssociateLabelHighlightOnFocus = False
        Me.qdateDateFrom.AssociateLabelPadding = 0
        Me.qdateDateFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdateDateFrom.AssociateLabelText = Nothing
        Me.qdateDateFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateDateFrom.ChangeBackColorOnFocus = True
        Me.qdateDateFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdateDateFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.SelectDefaultDate
        Me.qdateDateFrom.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.qdateDateFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.LegacyCurrentCenturyDate
        Me.qdateDateFrom.Editable = True
        Me.qdateDateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateDateFrom.HasAssociateLabel = False
        Me.qdateDateFrom.Location = New System.Drawing.Point(173, 79)
        Me.qdateDateFrom.Name = "qdateDateFrom"
        Me.qdateDateFrom.Size = New System.Drawing.Size(98, 20)
        Me.qdateDateFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Normal
        Me.qdateDateFrom.TabIndex = 324
        Me.qdateDateFrom.TabStop = False
        Me.qdateDateFrom.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(35, 105)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(132, 20)
        Me.Label5.TabIndex = 329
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
        Me.qtxtAmount.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.FixedPoint
        Me.qtxtAmount.Editable = True
        Me.qtxtAmount.EnforceLowerCase = False
        Me.qtxtAmount.EnforceNormalCase = False
        Me.qtxtAmount.EnforceUpperCase = False
        Me.qtxtAmount.HasAssociateLabel = False
        Me.qtxtAmount.Location = New System.Drawing.Point(173, 105)
        Me.qtxtAmount.MaxLength = 14
        Me.qtxtAmount.MoneyPrecision = 2
        Me.qtxtAmount.Name = "qtxtAmount"
        Me.qtxtAmount.Size = New System.Drawing.Size(94, 20)
        Me.qtxtAmount.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtAmount.StripTabsFromClipboardText = True
        Me.qtxtAmount.TabIndex = 328
        Me.qtxtAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel2)
        Me.GroupBox1.Controls.Add(Me.qdateTransferDate)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel1)
        Me.GroupBox1.Controls.Add(Me.qtxtDesc)
        Me.GroupBox1.Controls.Add(Me.qchkCreateTransfer)
        Me.GroupBox1.Location = New System.Drawing.Point(77, 148)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(556, 117)
        Me.GroupBox1.TabIndex = 330
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Transfer Settings"
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(27, 51)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(63, 13)
        Me.TeltanorLabel1.TabIndex = 325
        Me.TeltanorLabel1.Text = "Description:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qtxtDesc
        '
        Me.qtxtDesc.AllowNegativeNumbers = False
        Me.qtxtDesc.AssociateLabel = Nothing
        Me.qtxtDesc.AssociateLabelAutoSize = False
        Me.qtxtDesc.AssociateLabelHighlightOnFocus = False
        Me.qtxtDesc.AssociateLabelPadding = 0
        Me.qtxtDesc.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtDesc.AssociateLabelText = Nothing
        Me.qtxtDesc.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDesc.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDesc.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDesc.ChangeBackColorOnFocus = True
        Me.qtxtDesc.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Any
        Me.qtxtDesc.Editable = True
        Me.qtxtDesc.EnforceLowerCase = False
        Me.qtxtDesc.EnforceNormalCase = False
        Me.qtxtDesc.EnforceUpperCase = False
        Me.qtxtDesc.HasAssociateLabel = False
        Me.qtxtDesc.Location = New System.Drawing.Point(96, 48)
        Me.qtxtDesc.MaxLength = 30
        Me.qtxtDesc.MoneyPrecision = 2
        Me.qtxtDesc.Name = "qtxtDesc"
        Me.qtxtDesc.Size = New System.Drawing.Size(342, 20)
        Me.qtxtDesc.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtDesc.StripTabsFromClipboardText = True
        Me.qtxtDesc.TabIndex = 324
        '
        'qchkCreateTransfer
        '
        Me.qchkCreateTransfer.AutoSize = True
        Me.qchkCreateTransfer.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkCreateTransfer.Editable = True
        Me.qchkCreateTransfer.Location = New System.Drawing.Point(6, 25)
        Me.qchkCreateTransfer.Name = "qchkCreateTransfer"
        Me.qchkCreateTransfer.Size = New System.Drawing.Size(102, 17)
        Me.qchkCreateTransfer.TabIndex = 31
        Me.qchkCreateTransfer.Text = "Create Transfer:"
        Me.qchkCreateTransfer.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.qchkCreateTransfer.UseVisualStyleBackColor = True
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(57, 78)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(33, 13)
        Me.TeltanorLabel2.TabIndex = 328
        Me.TeltanorLabel2.Text = "Date:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'qdateTransferDate
        '
        Me.qdateTransferDate.AssociateLabel = Nothing
        Me.qdateTransferDate.AssociateLabelAutoSize = False
        Me.qdateTransferDate.AssociateLabelHighlightOnFocus = False
        Me.qdateTransferDate.AssociateLabelPadding = 0
        Me.qdateTransferDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdateTransferDate.AssociateLabelText = Nothing
        Me.qdateTransferDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateTransferDate.ChangeBackColorOnFocus = True
        Me.qdateTransferDate.CustomFormat = "MM/dd/yyyy"
        Me.qdateTransferDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.SelectDefaultDate
        Me.qdateTransferDate.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.qdateTransferDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.LegacyCurrentCenturyDate
        Me.qdateTransferDate.Editable = True
        Me.qdateTransferDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateTransferDate.HasAssociateLabel = False
        Me.qdateTransferDate.Location = New System.Drawing.Point(96, 74)
        Me.qdateTransferDate.Name = "qdateTransferDate"
        Me.qdateTransferDate.Size = New System.Drawing.Size(98, 20)
        Me.qdateTransferDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Normal
        Me.qdateTransferDate.TabIndex = 327
        Me.qdateTransferDate.TabStop = False
        Me.qdateTransferDate.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'ucAPFLOAT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.qtxtAmount)
        Me.Controls.Add(Me.qdateDateTo)
        Me.Controls.Add(Me.TeltanorLabel5)
        Me.Controls.Add(Me.TeltanorLabel6)
        Me.Controls.Add(Me.qdateDateFrom)
        Me.Controls.Add(Me.TeltanorLabel22)
        Me.Controls.Add(Me.qtxtBxRpTitle)
        Me.Name = "ucAPFLOAT"
        Me.Size = New System.Drawing.Size(712, 299)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TeltanorLabel22 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBxRpTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qdateDateTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel5 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel6 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdateDateFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents qtxtAmount As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtDesc As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qchkCreateTransfer As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdateTransferDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2

End Class

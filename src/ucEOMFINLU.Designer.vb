<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucEOMFINLU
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
        Me.qtxtYear = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel31 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtMonth = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdateDateTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdateDateFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel23 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtFMDisplay = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.SuspendLayout()
        '
        'qtxtYear
        '
        Me.qtxtYear.AllowNegativeNumbers = False
        Me.qtxtYear.AssociateLabel = Nothing
        Me.qtxtYear.AssociateLabelAutoSize = False
        Me.qtxtYear.AssociateLabelHighlightOnFocus = False
        Me.qtxtYear.AssociateLabelPadding = 0
        Me.qtxtYear.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeftCorner
        Me.qtxtYear.AssociateLabelText = Nothing
        Me.qtxtYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtYear.ChangeBackColorOnFocus = True
        Me.qtxtYear.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtYear.Editable = True
        Me.qtxtYear.EnforceLowerCase = False
        Me.qtxtYear.EnforceNormalCase = False
        Me.qtxtYear.EnforceUpperCase = False
        Me.qtxtYear.HasAssociateLabel = False
        Me.qtxtYear.Location = New System.Drawing.Point(129, 23)
        Me.qtxtYear.MaxLength = 2
        Me.qtxtYear.MoneyPrecision = 0
        Me.qtxtYear.Name = "qtxtYear"
        Me.qtxtYear.Size = New System.Drawing.Size(34, 20)
        Me.qtxtYear.TabIndex = 79
        '
        'TeltanorLabel31
        '
        Me.TeltanorLabel31.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel31.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel31.BorderWidth = 1.3!
        Me.TeltanorLabel31.Location = New System.Drawing.Point(57, 26)
        Me.TeltanorLabel31.Name = "TeltanorLabel31"
        Me.TeltanorLabel31.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel31.Size = New System.Drawing.Size(70, 16)
        Me.TeltanorLabel31.TabIndex = 78
        Me.TeltanorLabel31.Text = "Fiscal Year:"
        Me.TeltanorLabel31.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel31.WillDrawBorder = True
        '
        'qtxtMonth
        '
        Me.qtxtMonth.AllowNegativeNumbers = False
        Me.qtxtMonth.AssociateLabel = Nothing
        Me.qtxtMonth.AssociateLabelAutoSize = False
        Me.qtxtMonth.AssociateLabelHighlightOnFocus = False
        Me.qtxtMonth.AssociateLabelPadding = 0
        Me.qtxtMonth.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeftCorner
        Me.qtxtMonth.AssociateLabelText = Nothing
        Me.qtxtMonth.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMonth.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMonth.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtMonth.ChangeBackColorOnFocus = True
        Me.qtxtMonth.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtMonth.Editable = True
        Me.qtxtMonth.EnforceLowerCase = False
        Me.qtxtMonth.EnforceNormalCase = False
        Me.qtxtMonth.EnforceUpperCase = False
        Me.qtxtMonth.HasAssociateLabel = False
        Me.qtxtMonth.Location = New System.Drawing.Point(277, 23)
        Me.qtxtMonth.MaxLength = 2
        Me.qtxtMonth.MoneyPrecision = 0
        Me.qtxtMonth.Name = "qtxtMonth"
        Me.qtxtMonth.Size = New System.Drawing.Size(34, 20)
        Me.qtxtMonth.TabIndex = 81
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(179, 26)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(92, 16)
        Me.TeltanorLabel1.TabIndex = 80
        Me.TeltanorLabel1.Text = "Calendar Month:"
        Me.TeltanorLabel1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qdateDateTo
        '
        Me.qdateDateTo.AssociateLabel = Nothing
        Me.qdateDateTo.AssociateLabelAutoSize = False
        Me.qdateDateTo.AssociateLabelHighlightOnFocus = False
        Me.qdateDateTo.AssociateLabelPadding = 0
        Me.qdateDateTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeftCorner
        Me.qdateDateTo.AssociateLabelText = Nothing
        Me.qdateDateTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateDateTo.ChangeBackColorOnFocus = True
        Me.qdateDateTo.CustomFormat = "MM/dd/yyyy"
        Me.qdateDateTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.Empty
        Me.qdateDateTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.CCYYMMDD
        Me.qdateDateTo.Editable = True
        Me.qdateDateTo.Enabled = False
        Me.qdateDateTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateDateTo.HasAssociateLabel = False
        Me.qdateDateTo.Location = New System.Drawing.Point(129, 91)
        Me.qdateDateTo.Name = "qdateDateTo"
        Me.qdateDateTo.Size = New System.Drawing.Size(98, 20)
        Me.qdateDateTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Application
        Me.qdateDateTo.TabIndex = 439
        Me.qdateDateTo.TabStop = False
        Me.qdateDateTo.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(100, 95)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(23, 13)
        Me.TeltanorLabel2.TabIndex = 440
        Me.TeltanorLabel2.Text = "To:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'qdateDateFrom
        '
        Me.qdateDateFrom.AssociateLabel = Nothing
        Me.qdateDateFrom.AssociateLabelAutoSize = False
        Me.qdateDateFrom.AssociateLabelHighlightOnFocus = False
        Me.qdateDateFrom.AssociateLabelPadding = 0
        Me.qdateDateFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeftCorner
        Me.qdateDateFrom.AssociateLabelText = Nothing
        Me.qdateDateFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateDateFrom.ChangeBackColorOnFocus = True
        Me.qdateDateFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdateDateFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.Empty
        Me.qdateDateFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.CCYYMMDD
        Me.qdateDateFrom.Editable = True
        Me.qdateDateFrom.Enabled = False
        Me.qdateDateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateDateFrom.HasAssociateLabel = False
        Me.qdateDateFrom.Location = New System.Drawing.Point(129, 65)
        Me.qdateDateFrom.Name = "qdateDateFrom"
        Me.qdateDateFrom.Size = New System.Drawing.Size(98, 20)
        Me.qdateDateFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Application
        Me.qdateDateFrom.TabIndex = 437
        Me.qdateDateFrom.TabStop = False
        Me.qdateDateFrom.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel23
        '
        Me.TeltanorLabel23.AutoSize = True
        Me.TeltanorLabel23.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel23.BorderWidth = 1.3!
        Me.TeltanorLabel23.Location = New System.Drawing.Point(90, 71)
        Me.TeltanorLabel23.Name = "TeltanorLabel23"
        Me.TeltanorLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.Size = New System.Drawing.Size(33, 13)
        Me.TeltanorLabel23.TabIndex = 438
        Me.TeltanorLabel23.Text = "From:"
        Me.TeltanorLabel23.WillDrawBorder = True
        '
        'qtxtFMDisplay
        '
        Me.qtxtFMDisplay.AllowNegativeNumbers = False
        Me.qtxtFMDisplay.AssociateLabel = Nothing
        Me.qtxtFMDisplay.AssociateLabelAutoSize = False
        Me.qtxtFMDisplay.AssociateLabelHighlightOnFocus = False
        Me.qtxtFMDisplay.AssociateLabelPadding = 0
        Me.qtxtFMDisplay.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeftCorner
        Me.qtxtFMDisplay.AssociateLabelText = Nothing
        Me.qtxtFMDisplay.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFMDisplay.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFMDisplay.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFMDisplay.ChangeBackColorOnFocus = True
        Me.qtxtFMDisplay.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtFMDisplay.Editable = True
        Me.qtxtFMDisplay.Enabled = False
        Me.qtxtFMDisplay.EnforceLowerCase = False
        Me.qtxtFMDisplay.EnforceNormalCase = False
        Me.qtxtFMDisplay.EnforceUpperCase = False
        Me.qtxtFMDisplay.HasAssociateLabel = False
        Me.qtxtFMDisplay.Location = New System.Drawing.Point(129, 117)
        Me.qtxtFMDisplay.MaxLength = 2
        Me.qtxtFMDisplay.MoneyPrecision = 0
        Me.qtxtFMDisplay.Name = "qtxtFMDisplay"
        Me.qtxtFMDisplay.Size = New System.Drawing.Size(60, 20)
        Me.qtxtFMDisplay.TabIndex = 442
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(36, 120)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(91, 16)
        Me.TeltanorLabel3.TabIndex = 441
        Me.TeltanorLabel3.Text = "Fiscal Month:"
        Me.TeltanorLabel3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'ucEOMFINLU
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qtxtFMDisplay)
        Me.Controls.Add(Me.TeltanorLabel3)
        Me.Controls.Add(Me.qdateDateTo)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.qdateDateFrom)
        Me.Controls.Add(Me.TeltanorLabel23)
        Me.Controls.Add(Me.qtxtMonth)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qtxtYear)
        Me.Controls.Add(Me.TeltanorLabel31)
        Me.Name = "ucEOMFINLU"
        Me.Size = New System.Drawing.Size(680, 184)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qtxtYear As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel31 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtMonth As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdateDateTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdateDateFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel23 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtFMDisplay As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel

End Class

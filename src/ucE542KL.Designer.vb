<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucE542KL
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
        Me.grpGroupBox = New System.Windows.Forms.GroupBox
        Me.qdtTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.qdtFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.lblDash = New System.Windows.Forms.Label
        Me.lblDateRange = New System.Windows.Forms.Label
        Me.qcbSelectVendorsBy1099Flag = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qcbSelectPaymentsBy1099Flag = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.lblSelectVendorsBy1099Flag = New System.Windows.Forms.Label
        Me.qcbSelectVendorsBy1099Name = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.lblSelectPaymentsBy1099Flag = New System.Windows.Forms.Label
        Me.lblReptName = New System.Windows.Forms.Label
        Me.lblSelectVendorsBy1099Name = New System.Windows.Forms.Label
        Me.qtxtReportName = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qlTitle = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.grpGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpGroupBox
        '
        Me.grpGroupBox.Controls.Add(Me.qdtTo)
        Me.grpGroupBox.Controls.Add(Me.qdtFrom)
        Me.grpGroupBox.Controls.Add(Me.lblDash)
        Me.grpGroupBox.Controls.Add(Me.lblDateRange)
        Me.grpGroupBox.Controls.Add(Me.qcbSelectVendorsBy1099Flag)
        Me.grpGroupBox.Controls.Add(Me.qcbSelectPaymentsBy1099Flag)
        Me.grpGroupBox.Controls.Add(Me.lblSelectVendorsBy1099Flag)
        Me.grpGroupBox.Controls.Add(Me.qcbSelectVendorsBy1099Name)
        Me.grpGroupBox.Controls.Add(Me.lblSelectPaymentsBy1099Flag)
        Me.grpGroupBox.Controls.Add(Me.lblReptName)
        Me.grpGroupBox.Controls.Add(Me.lblSelectVendorsBy1099Name)
        Me.grpGroupBox.Controls.Add(Me.qtxtReportName)
        Me.grpGroupBox.Controls.Add(Me.qlTitle)
        Me.grpGroupBox.Location = New System.Drawing.Point(14, 14)
        Me.grpGroupBox.Name = "grpGroupBox"
        Me.grpGroupBox.Size = New System.Drawing.Size(574, 227)
        Me.grpGroupBox.TabIndex = 0
        Me.grpGroupBox.TabStop = False
        '
        'qdtTo
        '
        Me.qdtTo.AssociateLabel = Nothing
        Me.qdtTo.AssociateLabelAutoSize = False
        Me.qdtTo.AssociateLabelHighlightOnFocus = False
        Me.qdtTo.AssociateLabelPadding = 0
        Me.qdtTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeftFromControl
        Me.qdtTo.AssociateLabelText = Nothing
        Me.qdtTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtTo.ChangeBackColorOnFocus = True
        Me.qdtTo.CustomFormat = "MM/dd/yyyy"
        Me.qdtTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.DisableValidation
        Me.qdtTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.fmtDate
        Me.qdtTo.Editable = True
        Me.qdtTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtTo.HasAssociateLabel = False
        Me.qdtTo.Location = New System.Drawing.Point(310, 74)
        Me.qdtTo.Name = "qdtTo"
        Me.qdtTo.Size = New System.Drawing.Size(100, 20)
        Me.qdtTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.teltanorDateTimePickerStyle
        Me.qdtTo.TabIndex = 6
        Me.qdtTo.TabStop = False
        Me.qdtTo.Value = New Date(2012, 11, 7, 0, 0, 0, 0)
        '
        'qdtFrom
        '
        Me.qdtFrom.AssociateLabel = Nothing
        Me.qdtFrom.AssociateLabelAutoSize = False
        Me.qdtFrom.AssociateLabelHighlightOnFocus = False
        Me.qdtFrom.AssociateLabelPadding = 0
        Me.qdtFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeftFromControl
        Me.qdtFrom.AssociateLabelText = Nothing
        Me.qdtFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtFrom.ChangeBackColorOnFocus = True
        Me.qdtFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdtFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.DisableValidation
        Me.qdtFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.fmtDate
        Me.qdtFrom.Editable = True
        Me.qdtFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtFrom.HasAssociateLabel = False
        Me.qdtFrom.Location = New System.Drawing.Point(185, 74)
        Me.qdtFrom.Name = "qdtFrom"
        Me.qdtFrom.Size = New System.Drawing.Size(100, 20)
        Me.qdtFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.teltanorDateTimePickerStyle
        Me.qdtFrom.TabIndex = 4
        Me.qdtFrom.TabStop = False
        Me.qdtFrom.Value = New Date(2012, 11, 7, 0, 0, 0, 0)
        '
        'lblDash
        '
        Me.lblDash.AutoSize = True
        Me.lblDash.Location = New System.Drawing.Point(288, 78)
        Me.lblDash.Name = "lblDash"
        Me.lblDash.Size = New System.Drawing.Size(16, 13)
        Me.lblDash.TabIndex = 5
        Me.lblDash.Text = " - "
        '
        'lblDateRange
        '
        Me.lblDateRange.Location = New System.Drawing.Point(10, 78)
        Me.lblDateRange.Name = "lblDateRange"
        Me.lblDateRange.Size = New System.Drawing.Size(173, 13)
        Me.lblDateRange.TabIndex = 3
        Me.lblDateRange.Text = "Date Range:"
        Me.lblDateRange.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'qcbSelectVendorsBy1099Flag
        '
        Me.qcbSelectVendorsBy1099Flag.AssociateLabel = Nothing
        Me.qcbSelectVendorsBy1099Flag.AssociateLabelAutoSize = False
        Me.qcbSelectVendorsBy1099Flag.AssociateLabelHighlightOnFocus = False
        Me.qcbSelectVendorsBy1099Flag.AssociateLabelPadding = 0
        Me.qcbSelectVendorsBy1099Flag.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeftFromControl
        Me.qcbSelectVendorsBy1099Flag.AssociateLabelText = Nothing
        Me.qcbSelectVendorsBy1099Flag.BackColor = System.Drawing.Color.White
        Me.qcbSelectVendorsBy1099Flag.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcbSelectVendorsBy1099Flag.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcbSelectVendorsBy1099Flag.Editable = True
        Me.qcbSelectVendorsBy1099Flag.FormattingEnabled = True
        Me.qcbSelectVendorsBy1099Flag.GrowOnGotFocus = False
        Me.qcbSelectVendorsBy1099Flag.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.teltanorDoNotGrowtoFit
        Me.qcbSelectVendorsBy1099Flag.HasAssociateLabel = False
        Me.qcbSelectVendorsBy1099Flag.IsMasterFile = False
        Me.qcbSelectVendorsBy1099Flag.Items.AddRange(New Object() {"0 - no selection by 1099 flag", "1 - only include 1099 vendors"})
        Me.qcbSelectVendorsBy1099Flag.Location = New System.Drawing.Point(185, 107)
        Me.qcbSelectVendorsBy1099Flag.Name = "qcbSelectVendorsBy1099Flag"
        Me.qcbSelectVendorsBy1099Flag.Size = New System.Drawing.Size(121, 21)
        Me.qcbSelectVendorsBy1099Flag.TabIndex = 8
        '
        'qcbSelectPaymentsBy1099Flag
        '
        Me.qcbSelectPaymentsBy1099Flag.AssociateLabel = Nothing
        Me.qcbSelectPaymentsBy1099Flag.AssociateLabelAutoSize = False
        Me.qcbSelectPaymentsBy1099Flag.AssociateLabelHighlightOnFocus = False
        Me.qcbSelectPaymentsBy1099Flag.AssociateLabelPadding = 0
        Me.qcbSelectPaymentsBy1099Flag.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeftFromControl
        Me.qcbSelectPaymentsBy1099Flag.AssociateLabelText = Nothing
        Me.qcbSelectPaymentsBy1099Flag.BackColor = System.Drawing.Color.White
        Me.qcbSelectPaymentsBy1099Flag.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcbSelectPaymentsBy1099Flag.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcbSelectPaymentsBy1099Flag.Editable = True
        Me.qcbSelectPaymentsBy1099Flag.FormattingEnabled = True
        Me.qcbSelectPaymentsBy1099Flag.GrowOnGotFocus = False
        Me.qcbSelectPaymentsBy1099Flag.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.teltanorDoNotGrowtoFit
        Me.qcbSelectPaymentsBy1099Flag.HasAssociateLabel = False
        Me.qcbSelectPaymentsBy1099Flag.IsMasterFile = False
        Me.qcbSelectPaymentsBy1099Flag.Items.AddRange(New Object() {"A - select All payments", "R - select 1099 reportable payments"})
        Me.qcbSelectPaymentsBy1099Flag.Location = New System.Drawing.Point(185, 136)
        Me.qcbSelectPaymentsBy1099Flag.Name = "qcbSelectPaymentsBy1099Flag"
        Me.qcbSelectPaymentsBy1099Flag.Size = New System.Drawing.Size(121, 21)
        Me.qcbSelectPaymentsBy1099Flag.TabIndex = 10
        '
        'lblSelectVendorsBy1099Flag
        '
        Me.lblSelectVendorsBy1099Flag.Location = New System.Drawing.Point(10, 110)
        Me.lblSelectVendorsBy1099Flag.Name = "lblSelectVendorsBy1099Flag"
        Me.lblSelectVendorsBy1099Flag.Size = New System.Drawing.Size(173, 13)
        Me.lblSelectVendorsBy1099Flag.TabIndex = 7
        Me.lblSelectVendorsBy1099Flag.Text = "Select Vendors by 1099 flag:"
        Me.lblSelectVendorsBy1099Flag.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'qcbSelectVendorsBy1099Name
        '
        Me.qcbSelectVendorsBy1099Name.AssociateLabel = Nothing
        Me.qcbSelectVendorsBy1099Name.AssociateLabelAutoSize = False
        Me.qcbSelectVendorsBy1099Name.AssociateLabelHighlightOnFocus = False
        Me.qcbSelectVendorsBy1099Name.AssociateLabelPadding = 0
        Me.qcbSelectVendorsBy1099Name.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeftFromControl
        Me.qcbSelectVendorsBy1099Name.AssociateLabelText = Nothing
        Me.qcbSelectVendorsBy1099Name.BackColor = System.Drawing.Color.White
        Me.qcbSelectVendorsBy1099Name.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcbSelectVendorsBy1099Name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcbSelectVendorsBy1099Name.Editable = True
        Me.qcbSelectVendorsBy1099Name.FormattingEnabled = True
        Me.qcbSelectVendorsBy1099Name.GrowOnGotFocus = False
        Me.qcbSelectVendorsBy1099Name.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.teltanorDoNotGrowtoFit
        Me.qcbSelectVendorsBy1099Name.HasAssociateLabel = False
        Me.qcbSelectVendorsBy1099Name.IsMasterFile = False
        Me.qcbSelectVendorsBy1099Name.Items.AddRange(New Object() {"N - no selection based on 1099 name", "Y - only include vendors that have a designated 1099 name"})
        Me.qcbSelectVendorsBy1099Name.Location = New System.Drawing.Point(185, 163)
        Me.qcbSelectVendorsBy1099Name.Name = "qcbSelectVendorsBy1099Name"
        Me.qcbSelectVendorsBy1099Name.Size = New System.Drawing.Size(121, 21)
        Me.qcbSelectVendorsBy1099Name.TabIndex = 12
        '
        'lblSelectPaymentsBy1099Flag
        '
        Me.lblSelectPaymentsBy1099Flag.Location = New System.Drawing.Point(10, 139)
        Me.lblSelectPaymentsBy1099Flag.Name = "lblSelectPaymentsBy1099Flag"
        Me.lblSelectPaymentsBy1099Flag.Size = New System.Drawing.Size(173, 13)
        Me.lblSelectPaymentsBy1099Flag.TabIndex = 9
        Me.lblSelectPaymentsBy1099Flag.Text = "Select Payments by 1099 flag:"
        Me.lblSelectPaymentsBy1099Flag.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblReptName
        '
        Me.lblReptName.Location = New System.Drawing.Point(10, 50)
        Me.lblReptName.Name = "lblReptName"
        Me.lblReptName.Size = New System.Drawing.Size(173, 13)
        Me.lblReptName.TabIndex = 1
        Me.lblReptName.Text = "Report Title:"
        Me.lblReptName.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSelectVendorsBy1099Name
        '
        Me.lblSelectVendorsBy1099Name.Location = New System.Drawing.Point(10, 166)
        Me.lblSelectVendorsBy1099Name.Name = "lblSelectVendorsBy1099Name"
        Me.lblSelectVendorsBy1099Name.Size = New System.Drawing.Size(173, 13)
        Me.lblSelectVendorsBy1099Name.TabIndex = 11
        Me.lblSelectVendorsBy1099Name.Text = "Select Vendors by 1099 name:"
        Me.lblSelectVendorsBy1099Name.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'qtxtReportName
        '
        Me.qtxtReportName.AllowNegativeNumbers = False
        Me.qtxtReportName.AssociateLabel = Nothing
        Me.qtxtReportName.AssociateLabelAutoSize = False
        Me.qtxtReportName.AssociateLabelHighlightOnFocus = False
        Me.qtxtReportName.AssociateLabelPadding = 0
        Me.qtxtReportName.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeftFromControl
        Me.qtxtReportName.AssociateLabelText = Nothing
        Me.qtxtReportName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReportName.ChangeBackColorOnFocus = True
        Me.qtxtReportName.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AnyCharacters
        Me.qtxtReportName.Editable = True
        Me.qtxtReportName.EnforceLowerCase = False
        Me.qtxtReportName.EnforceNormalCase = False
        Me.qtxtReportName.EnforceUpperCase = False
        Me.qtxtReportName.HasAssociateLabel = False
        Me.qtxtReportName.Location = New System.Drawing.Point(185, 47)
        Me.qtxtReportName.MaxLength = 30
        Me.qtxtReportName.MoneyPrecision = 2
        Me.qtxtReportName.Name = "qtxtReportName"
        Me.qtxtReportName.Size = New System.Drawing.Size(288, 20)
        Me.qtxtReportName.TabIndex = 2
        '
        'qlTitle
        '
        Me.qlTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.qlTitle.BorderColor = System.Drawing.Color.Blue
        Me.qlTitle.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlTitle.BorderWidth = 1.3!
        Me.qlTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qlTitle.Location = New System.Drawing.Point(3, 16)
        Me.qlTitle.Name = "qlTitle"
        Me.qlTitle.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlTitle.Size = New System.Drawing.Size(568, 23)
        Me.qlTitle.TabIndex = 0
        Me.qlTitle.Text = "Load DE 542 Work File"
        Me.qlTitle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.qlTitle.WillDrawBorder = True
        '
        'ucE542KL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpGroupBox)
        Me.Name = "ucE542KL"
        Me.Size = New System.Drawing.Size(613, 273)
        Me.grpGroupBox.ResumeLayout(False)
        Me.grpGroupBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents qlTitle As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents lblReptName As System.Windows.Forms.Label
    Friend WithEvents qtxtReportName As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblDash As System.Windows.Forms.Label
    Friend WithEvents lblDateRange As System.Windows.Forms.Label
    Friend WithEvents lblSelectVendorsBy1099Flag As System.Windows.Forms.Label
    Friend WithEvents lblSelectPaymentsBy1099Flag As System.Windows.Forms.Label
    Friend WithEvents lblSelectVendorsBy1099Name As System.Windows.Forms.Label
    Friend WithEvents qcbSelectVendorsBy1099Flag As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcbSelectPaymentsBy1099Flag As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcbSelectVendorsBy1099Name As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qdtFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qdtTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2

End Class

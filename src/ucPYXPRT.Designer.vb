<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPYXPRT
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
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdtpDateEnd = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qlblDate = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdtpDateStart = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qtxtBxRepTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblRepTitle3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel34 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.txtFundTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtFundFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.txtResourceTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtResourceFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbReportType = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.SuspendLayout()
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(156, 97)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(55, 13)
        Me.TeltanorLabel1.TabIndex = 68
        Me.TeltanorLabel1.Text = "End Date:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qdtpDateEnd
        '
        Me.qdtpDateEnd.AssociateLabel = Nothing
        Me.qdtpDateEnd.AssociateLabelAutoSize = False
        Me.qdtpDateEnd.AssociateLabelHighlightOnFocus = False
        Me.qdtpDateEnd.AssociateLabelPadding = 0
        Me.qdtpDateEnd.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.ucTELTANORCaptionLabelPositionLeft
        Me.qdtpDateEnd.AssociateLabelText = Nothing
        Me.qdtpDateEnd.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtpDateEnd.ChangeBackColorOnFocus = True
        Me.qdtpDateEnd.CustomFormat = "MM/dd/yyyy"
        Me.qdtpDateEnd.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.qdoeCurrentDateOnError
        Me.qdtpDateEnd.DateOnScreen = New Date(2007, 6, 11, 0, 0, 0, 0)
        Me.qdtpDateEnd.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.UnitedStatesFormat
        Me.qdtpDateEnd.Editable = True
        Me.qdtpDateEnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtpDateEnd.HasAssociateLabel = False
        Me.qdtpDateEnd.Location = New System.Drawing.Point(217, 93)
        Me.qdtpDateEnd.Name = "qdtpDateEnd"
        Me.qdtpDateEnd.Size = New System.Drawing.Size(105, 20)
        Me.qdtpDateEnd.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.qdpsCheckBoxAndDropDown
        Me.qdtpDateEnd.TabIndex = 67
        Me.qdtpDateEnd.TabStop = False
        Me.qdtpDateEnd.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
        '
        'qlblDate
        '
        Me.qlblDate.AutoSize = True
        Me.qlblDate.BorderColor = System.Drawing.Color.Blue
        Me.qlblDate.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblDate.BorderWidth = 1.3!
        Me.qlblDate.Location = New System.Drawing.Point(153, 71)
        Me.qlblDate.Name = "qlblDate"
        Me.qlblDate.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblDate.Size = New System.Drawing.Size(58, 13)
        Me.qlblDate.TabIndex = 66
        Me.qlblDate.Text = "Start Date:"
        Me.qlblDate.WillDrawBorder = True
        '
        'qdtpDateStart
        '
        Me.qdtpDateStart.AssociateLabel = Nothing
        Me.qdtpDateStart.AssociateLabelAutoSize = False
        Me.qdtpDateStart.AssociateLabelHighlightOnFocus = False
        Me.qdtpDateStart.AssociateLabelPadding = 0
        Me.qdtpDateStart.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.ucTELTANORCaptionLabelPositionLeft
        Me.qdtpDateStart.AssociateLabelText = Nothing
        Me.qdtpDateStart.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtpDateStart.ChangeBackColorOnFocus = True
        Me.qdtpDateStart.CustomFormat = "MM/dd/yyyy"
        Me.qdtpDateStart.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.qdoeCurrentDateOnError
        Me.qdtpDateStart.DateOnScreen = New Date(2007, 6, 11, 0, 0, 0, 0)
        Me.qdtpDateStart.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.UnitedStatesFormat
        Me.qdtpDateStart.Editable = True
        Me.qdtpDateStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtpDateStart.HasAssociateLabel = False
        Me.qdtpDateStart.Location = New System.Drawing.Point(217, 67)
        Me.qdtpDateStart.Name = "qdtpDateStart"
        Me.qdtpDateStart.Size = New System.Drawing.Size(105, 20)
        Me.qdtpDateStart.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.qdpsCheckBoxAndDropDown
        Me.qdtpDateStart.TabIndex = 65
        Me.qdtpDateStart.TabStop = False
        Me.qdtpDateStart.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
        '
        'qtxtBxRepTitle
        '
        Me.qtxtBxRepTitle.AllowNegativeNumbers = False
        Me.qtxtBxRepTitle.AssociateLabel = Nothing
        Me.qtxtBxRepTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRepTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRepTitle.AssociateLabelPadding = 0
        Me.qtxtBxRepTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.ucTELTANORCaptionLabelPositionLeft
        Me.qtxtBxRepTitle.AssociateLabelText = Nothing
        Me.qtxtBxRepTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRepTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRepTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRepTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRepTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AnyCharacter
        Me.qtxtBxRepTitle.Editable = True
        Me.qtxtBxRepTitle.EnforceLowerCase = False
        Me.qtxtBxRepTitle.EnforceNormalCase = False
        Me.qtxtBxRepTitle.EnforceUpperCase = False
        Me.qtxtBxRepTitle.HasAssociateLabel = False
        Me.qtxtBxRepTitle.Location = New System.Drawing.Point(217, 41)
        Me.qtxtBxRepTitle.MoneyPrecision = 2
        Me.qtxtBxRepTitle.Name = "qtxtBxRepTitle"
        Me.qtxtBxRepTitle.Size = New System.Drawing.Size(332, 20)
        Me.qtxtBxRepTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxRepTitle.StripTabsFromClipboardText = True
        Me.qtxtBxRepTitle.TabIndex = 63
        '
        'qlblRepTitle3
        '
        Me.qlblRepTitle3.AutoSize = True
        Me.qlblRepTitle3.BorderColor = System.Drawing.Color.Blue
        Me.qlblRepTitle3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblRepTitle3.BorderWidth = 1.3!
        Me.qlblRepTitle3.Location = New System.Drawing.Point(146, 44)
        Me.qlblRepTitle3.Name = "qlblRepTitle3"
        Me.qlblRepTitle3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblRepTitle3.Size = New System.Drawing.Size(65, 13)
        Me.qlblRepTitle3.TabIndex = 64
        Me.qlblRepTitle3.Text = "Report Title:"
        Me.qlblRepTitle3.WillDrawBorder = True
        '
        'TeltanorLabel34
        '
        Me.TeltanorLabel34.AutoSize = True
        Me.TeltanorLabel34.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel34.BorderWidth = 1.3!
        Me.TeltanorLabel34.Location = New System.Drawing.Point(291, 123)
        Me.TeltanorLabel34.Name = "TeltanorLabel34"
        Me.TeltanorLabel34.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.Size = New System.Drawing.Size(56, 13)
        Me.TeltanorLabel34.TabIndex = 182
        Me.TeltanorLabel34.Text = "End Fund:"
        Me.TeltanorLabel34.WillDrawBorder = True
        '
        'txtFundTo
        '
        Me.txtFundTo.AllowNegativeNumbers = False
        Me.txtFundTo.AssociateLabel = Nothing
        Me.txtFundTo.AssociateLabelAutoSize = False
        Me.txtFundTo.AssociateLabelHighlightOnFocus = False
        Me.txtFundTo.AssociateLabelPadding = 0
        Me.txtFundTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.ucTELTANORCaptionLabelPositionLeft
        Me.txtFundTo.AssociateLabelText = Nothing
        Me.txtFundTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFundTo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFundTo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtFundTo.ChangeBackColorOnFocus = True
        Me.txtFundTo.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AnyCharacter
        Me.txtFundTo.Editable = True
        Me.txtFundTo.EnforceLowerCase = False
        Me.txtFundTo.EnforceNormalCase = False
        Me.txtFundTo.EnforceUpperCase = False
        Me.txtFundTo.HasAssociateLabel = False
        Me.txtFundTo.Location = New System.Drawing.Point(353, 120)
        Me.txtFundTo.MaxLength = 4
        Me.txtFundTo.MoneyPrecision = 0
        Me.txtFundTo.Name = "txtFundTo"
        Me.txtFundTo.Size = New System.Drawing.Size(46, 20)
        Me.txtFundTo.StripTabsAndNewlinesFromClipboardText = False
        Me.txtFundTo.StripTabsFromClipboardText = True
        Me.txtFundTo.TabIndex = 183
        '
        'txtFundFrom
        '
        Me.txtFundFrom.AllowNegativeNumbers = False
        Me.txtFundFrom.AssociateLabel = Nothing
        Me.txtFundFrom.AssociateLabelAutoSize = False
        Me.txtFundFrom.AssociateLabelHighlightOnFocus = False
        Me.txtFundFrom.AssociateLabelPadding = 0
        Me.txtFundFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.ucTELTANORCaptionLabelPositionLeft
        Me.txtFundFrom.AssociateLabelText = Nothing
        Me.txtFundFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFundFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFundFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtFundFrom.ChangeBackColorOnFocus = True
        Me.txtFundFrom.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AnyCharacter
        Me.txtFundFrom.Editable = True
        Me.txtFundFrom.EnforceLowerCase = False
        Me.txtFundFrom.EnforceNormalCase = False
        Me.txtFundFrom.EnforceUpperCase = False
        Me.txtFundFrom.HasAssociateLabel = False
        Me.txtFundFrom.Location = New System.Drawing.Point(217, 119)
        Me.txtFundFrom.MaxLength = 4
        Me.txtFundFrom.MoneyPrecision = 0
        Me.txtFundFrom.Name = "txtFundFrom"
        Me.txtFundFrom.Size = New System.Drawing.Size(46, 20)
        Me.txtFundFrom.StripTabsAndNewlinesFromClipboardText = False
        Me.txtFundFrom.StripTabsFromClipboardText = True
        Me.txtFundFrom.TabIndex = 181
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(269, 149)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(78, 13)
        Me.TeltanorLabel2.TabIndex = 185
        Me.TeltanorLabel2.Text = "End Resource:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'txtResourceTo
        '
        Me.txtResourceTo.AllowNegativeNumbers = False
        Me.txtResourceTo.AssociateLabel = Nothing
        Me.txtResourceTo.AssociateLabelAutoSize = False
        Me.txtResourceTo.AssociateLabelHighlightOnFocus = False
        Me.txtResourceTo.AssociateLabelPadding = 0
        Me.txtResourceTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.ucTELTANORCaptionLabelPositionLeft
        Me.txtResourceTo.AssociateLabelText = Nothing
        Me.txtResourceTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtResourceTo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtResourceTo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtResourceTo.ChangeBackColorOnFocus = True
        Me.txtResourceTo.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AnyCharacter
        Me.txtResourceTo.Editable = True
        Me.txtResourceTo.EnforceLowerCase = False
        Me.txtResourceTo.EnforceNormalCase = False
        Me.txtResourceTo.EnforceUpperCase = False
        Me.txtResourceTo.HasAssociateLabel = False
        Me.txtResourceTo.Location = New System.Drawing.Point(353, 146)
        Me.txtResourceTo.MaxLength = 6
        Me.txtResourceTo.MoneyPrecision = 0
        Me.txtResourceTo.Name = "txtResourceTo"
        Me.txtResourceTo.Size = New System.Drawing.Size(46, 20)
        Me.txtResourceTo.StripTabsAndNewlinesFromClipboardText = False
        Me.txtResourceTo.StripTabsFromClipboardText = True
        Me.txtResourceTo.TabIndex = 186
        '
        'txtResourceFrom
        '
        Me.txtResourceFrom.AllowNegativeNumbers = False
        Me.txtResourceFrom.AssociateLabel = Nothing
        Me.txtResourceFrom.AssociateLabelAutoSize = False
        Me.txtResourceFrom.AssociateLabelHighlightOnFocus = False
        Me.txtResourceFrom.AssociateLabelPadding = 0
        Me.txtResourceFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.ucTELTANORCaptionLabelPositionLeft
        Me.txtResourceFrom.AssociateLabelText = Nothing
        Me.txtResourceFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtResourceFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtResourceFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtResourceFrom.ChangeBackColorOnFocus = True
        Me.txtResourceFrom.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AnyCharacter
        Me.txtResourceFrom.Editable = True
        Me.txtResourceFrom.EnforceLowerCase = False
        Me.txtResourceFrom.EnforceNormalCase = False
        Me.txtResourceFrom.EnforceUpperCase = False
        Me.txtResourceFrom.HasAssociateLabel = False
        Me.txtResourceFrom.Location = New System.Drawing.Point(217, 145)
        Me.txtResourceFrom.MaxLength = 6
        Me.txtResourceFrom.MoneyPrecision = 0
        Me.txtResourceFrom.Name = "txtResourceFrom"
        Me.txtResourceFrom.Size = New System.Drawing.Size(46, 20)
        Me.txtResourceFrom.StripTabsAndNewlinesFromClipboardText = False
        Me.txtResourceFrom.StripTabsFromClipboardText = True
        Me.txtResourceFrom.TabIndex = 184
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(130, 148)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(81, 13)
        Me.TeltanorLabel3.TabIndex = 187
        Me.TeltanorLabel3.Text = "Start Resource:"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(152, 122)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(59, 13)
        Me.TeltanorLabel4.TabIndex = 188
        Me.TeltanorLabel4.Text = "Start Fund:"
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'qcmbReportType
        '
        Me.qcmbReportType.AssociateLabel = Nothing
        Me.qcmbReportType.AssociateLabelAutoSize = False
        Me.qcmbReportType.AssociateLabelHighlightOnFocus = False
        Me.qcmbReportType.AssociateLabelPadding = 0
        Me.qcmbReportType.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.ucTELTANORCaptionLabelPositionLeft
        Me.qcmbReportType.AssociateLabelText = Nothing
        Me.qcmbReportType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbReportType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbReportType.BackColor = System.Drawing.Color.White
        Me.qcmbReportType.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbReportType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbReportType.Editable = True
        Me.qcmbReportType.FormattingEnabled = True
        Me.qcmbReportType.GrowOnGotFocus = False
        Me.qcmbReportType.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrowToFit
        Me.qcmbReportType.HasAssociateLabel = False
        Me.qcmbReportType.IsMasterFile = False
        Me.qcmbReportType.Items.AddRange(New Object() {"                   ", "1 - Last Name", "2 - Pay Code", "3 - Control Group", "4 - Pay Location"})
        Me.qcmbReportType.Location = New System.Drawing.Point(217, 172)
        Me.qcmbReportType.Name = "qcmbReportType"
        Me.qcmbReportType.Size = New System.Drawing.Size(152, 21)
        Me.qcmbReportType.TabIndex = 189
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = True
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = 1.3!
        Me.TeltanorLabel5.Location = New System.Drawing.Point(144, 175)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(69, 13)
        Me.TeltanorLabel5.TabIndex = 190
        Me.TeltanorLabel5.Text = "Report Type:"
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'ucPYXPRT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qcmbReportType)
        Me.Controls.Add(Me.TeltanorLabel5)
        Me.Controls.Add(Me.TeltanorLabel4)
        Me.Controls.Add(Me.TeltanorLabel3)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.txtResourceTo)
        Me.Controls.Add(Me.txtResourceFrom)
        Me.Controls.Add(Me.TeltanorLabel34)
        Me.Controls.Add(Me.txtFundTo)
        Me.Controls.Add(Me.txtFundFrom)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qdtpDateEnd)
        Me.Controls.Add(Me.qlblDate)
        Me.Controls.Add(Me.qdtpDateStart)
        Me.Controls.Add(Me.qtxtBxRepTitle)
        Me.Controls.Add(Me.qlblRepTitle3)
        Me.Name = "ucPYXPRT"
        Me.Size = New System.Drawing.Size(600, 263)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdtpDateEnd As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qlblDate As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdtpDateStart As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qtxtBxRepTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlblRepTitle3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel34 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents txtFundTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtFundFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents txtResourceTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtResourceFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbReportType As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel5 As TELTANORSystem.GUI.Controls.TELTANORLabel
End Class

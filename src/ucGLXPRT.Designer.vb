<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucGLXPRT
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
        Me.qtxtBxRepTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblRepTitle3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblDate = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdtpDateStart = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdtpDateEnd = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qcmbReferenceType = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbReportType = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtbCutoff = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qchkCreateReport = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'qtxtBxRepTitle
        '
        Me.qtxtBxRepTitle.AllowNegativeNumbers = False
        Me.qtxtBxRepTitle.AssociateLabel = Nothing
        Me.qtxtBxRepTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRepTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRepTitle.AssociateLabelPadding = 0
        Me.qtxtBxRepTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qsNoCaption
        Me.qtxtBxRepTitle.AssociateLabelText = Nothing
        Me.qtxtBxRepTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRepTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRepTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRepTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRepTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qsAny
        Me.qtxtBxRepTitle.Editable = True
        Me.qtxtBxRepTitle.EnforceLowerCase = False
        Me.qtxtBxRepTitle.EnforceNormalCase = False
        Me.qtxtBxRepTitle.EnforceUpperCase = False
        Me.qtxtBxRepTitle.HasAssociateLabel = False
        Me.qtxtBxRepTitle.Location = New System.Drawing.Point(238, 51)
        Me.qtxtBxRepTitle.MoneyPrecision = CType(2, Short)
        Me.qtxtBxRepTitle.Name = "qtxtBxRepTitle"
        Me.qtxtBxRepTitle.Size = New System.Drawing.Size(332, 20)
        Me.qtxtBxRepTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxRepTitle.StripTabsFromClipboardText = True
        Me.qtxtBxRepTitle.TabIndex = 16
        '
        'qlblRepTitle3
        '
        Me.qlblRepTitle3.AutoSize = True
        Me.qlblRepTitle3.BorderColor = System.Drawing.Color.Blue
        Me.qlblRepTitle3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblRepTitle3.BorderWidth = CType(1.3!, Single)
        Me.qlblRepTitle3.Location = New System.Drawing.Point(167, 54)
        Me.qlblRepTitle3.Name = "qlblRepTitle3"
        Me.qlblRepTitle3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblRepTitle3.Size = New System.Drawing.Size(65, 13)
        Me.qlblRepTitle3.TabIndex = 17
        Me.qlblRepTitle3.Text = "Report Title:"
        Me.qlblRepTitle3.WillDrawBorder = True
        '
        'qlblDate
        '
        Me.qlblDate.AutoSize = True
        Me.qlblDate.BorderColor = System.Drawing.Color.Blue
        Me.qlblDate.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblDate.BorderWidth = CType(1.3!, Single)
        Me.qlblDate.Location = New System.Drawing.Point(174, 81)
        Me.qlblDate.Name = "qlblDate"
        Me.qlblDate.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblDate.Size = New System.Drawing.Size(58, 13)
        Me.qlblDate.TabIndex = 19
        Me.qlblDate.Text = "Start Date:"
        Me.qlblDate.WillDrawBorder = True
        '
        'qdtpDateStart
        '
        Me.qdtpDateStart.AssociateLabel = Nothing
        Me.qdtpDateStart.AssociateLabelAutoSize = False
        Me.qdtpDateStart.AssociateLabelHighlightOnFocus = False
        Me.qdtpDateStart.AssociateLabelPadding = 0
        Me.qdtpDateStart.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qsNoCaption
        Me.qdtpDateStart.AssociateLabelText = Nothing
        Me.qdtpDateStart.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtpDateStart.ChangeBackColorOnFocus = True
        Me.qdtpDateStart.CustomFormat = "MM/dd/yyyy"
        Me.qdtpDateStart.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.qsNone
        Me.qdtpDateStart.DateOnScreen = New Date(2007, 6, 11, 0, 0, 0, 0)
        Me.qdtpDateStart.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.qsMMDDYY
        Me.qdtpDateStart.Editable = True
        Me.qdtpDateStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtpDateStart.HasAssociateLabel = False
        Me.qdtpDateStart.Location = New System.Drawing.Point(238, 77)
        Me.qdtpDateStart.Name = "qdtpDateStart"
        Me.qdtpDateStart.Size = New System.Drawing.Size(105, 20)
        Me.qdtpDateStart.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.qsBlue
        Me.qdtpDateStart.TabIndex = 18
        Me.qdtpDateStart.TabStop = False
        Me.qdtpDateStart.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel1.Location = New System.Drawing.Point(177, 107)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(55, 13)
        Me.TeltanorLabel1.TabIndex = 21
        Me.TeltanorLabel1.Text = "End Date:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qdtpDateEnd
        '
        Me.qdtpDateEnd.AssociateLabel = Nothing
        Me.qdtpDateEnd.AssociateLabelAutoSize = False
        Me.qdtpDateEnd.AssociateLabelHighlightOnFocus = False
        Me.qdtpDateEnd.AssociateLabelPadding = 0
        Me.qdtpDateEnd.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qsNoCaption
        Me.qdtpDateEnd.AssociateLabelText = Nothing
        Me.qdtpDateEnd.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtpDateEnd.ChangeBackColorOnFocus = True
        Me.qdtpDateEnd.CustomFormat = "MM/dd/yyyy"
        Me.qdtpDateEnd.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.qsNone
        Me.qdtpDateEnd.DateOnScreen = New Date(2007, 6, 11, 0, 0, 0, 0)
        Me.qdtpDateEnd.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.qsMMDDYY
        Me.qdtpDateEnd.Editable = True
        Me.qdtpDateEnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtpDateEnd.HasAssociateLabel = False
        Me.qdtpDateEnd.Location = New System.Drawing.Point(238, 103)
        Me.qdtpDateEnd.Name = "qdtpDateEnd"
        Me.qdtpDateEnd.Size = New System.Drawing.Size(105, 20)
        Me.qdtpDateEnd.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.qsBlue
        Me.qdtpDateEnd.TabIndex = 20
        Me.qdtpDateEnd.TabStop = False
        Me.qdtpDateEnd.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
        '
        'qcmbReferenceType
        '
        Me.qcmbReferenceType.AssociateLabel = Nothing
        Me.qcmbReferenceType.AssociateLabelAutoSize = False
        Me.qcmbReferenceType.AssociateLabelHighlightOnFocus = False
        Me.qcmbReferenceType.AssociateLabelPadding = 0
        Me.qcmbReferenceType.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qsNoCaption
        Me.qcmbReferenceType.AssociateLabelText = Nothing
        Me.qcmbReferenceType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbReferenceType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbReferenceType.BackColor = System.Drawing.Color.White
        Me.qcmbReferenceType.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbReferenceType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbReferenceType.Editable = True
        Me.qcmbReferenceType.FormattingEnabled = True
        Me.qcmbReferenceType.GrowOnGotFocus = False
        Me.qcmbReferenceType.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.qsNone
        Me.qcmbReferenceType.HasAssociateLabel = False
        Me.qcmbReferenceType.IsMasterFile = False
        Me.qcmbReferenceType.Items.AddRange(New Object() {"                   ", "1 - Last Name", "2 - Pay Code", "3 - Control Group", "4 - Pay Location"})
        Me.qcmbReferenceType.Location = New System.Drawing.Point(238, 129)
        Me.qcmbReferenceType.Name = "qcmbReferenceType"
        Me.qcmbReferenceType.Size = New System.Drawing.Size(248, 21)
        Me.qcmbReferenceType.TabIndex = 49
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel3.Location = New System.Drawing.Point(112, 132)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(120, 13)
        Me.TeltanorLabel3.TabIndex = 50
        Me.TeltanorLabel3.Text = "Select Reference Type:"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'qcmbReportType
        '
        Me.qcmbReportType.AssociateLabel = Nothing
        Me.qcmbReportType.AssociateLabelAutoSize = False
        Me.qcmbReportType.AssociateLabelHighlightOnFocus = False
        Me.qcmbReportType.AssociateLabelPadding = 0
        Me.qcmbReportType.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qsNoCaption
        Me.qcmbReportType.AssociateLabelText = Nothing
        Me.qcmbReportType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbReportType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbReportType.BackColor = System.Drawing.Color.White
        Me.qcmbReportType.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbReportType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbReportType.Editable = True
        Me.qcmbReportType.FormattingEnabled = True
        Me.qcmbReportType.GrowOnGotFocus = False
        Me.qcmbReportType.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.qsNone
        Me.qcmbReportType.HasAssociateLabel = False
        Me.qcmbReportType.IsMasterFile = False
        Me.qcmbReportType.Items.AddRange(New Object() {"                   ", "1 - Last Name", "2 - Pay Code", "3 - Control Group", "4 - Pay Location"})
        Me.qcmbReportType.Location = New System.Drawing.Point(238, 156)
        Me.qcmbReportType.Name = "qcmbReportType"
        Me.qcmbReportType.Size = New System.Drawing.Size(152, 21)
        Me.qcmbReportType.TabIndex = 51
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel2.Location = New System.Drawing.Point(165, 159)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(69, 13)
        Me.TeltanorLabel2.TabIndex = 52
        Me.TeltanorLabel2.Text = "Report Type:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'qtbCutoff
        '
        Me.qtbCutoff.AllowNegativeNumbers = False
        Me.qtbCutoff.AssociateLabel = Nothing
        Me.qtbCutoff.AssociateLabelAutoSize = False
        Me.qtbCutoff.AssociateLabelHighlightOnFocus = False
        Me.qtbCutoff.AssociateLabelPadding = 0
        Me.qtbCutoff.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qsNoCaption
        Me.qtbCutoff.AssociateLabelText = Nothing
        Me.qtbCutoff.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCutoff.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCutoff.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbCutoff.ChangeBackColorOnFocus = True
        Me.qtbCutoff.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qsPositiveInteger
        Me.qtbCutoff.Editable = True
        Me.qtbCutoff.EnforceLowerCase = False
        Me.qtbCutoff.EnforceNormalCase = False
        Me.qtbCutoff.EnforceUpperCase = False
        Me.qtbCutoff.HasAssociateLabel = False
        Me.qtbCutoff.Location = New System.Drawing.Point(238, 183)
        Me.qtbCutoff.MaxLength = 2
        Me.qtbCutoff.MoneyPrecision = CType(2, Short)
        Me.qtbCutoff.Name = "qtbCutoff"
        Me.qtbCutoff.Size = New System.Drawing.Size(21, 20)
        Me.qtbCutoff.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbCutoff.StripTabsFromClipboardText = True
        Me.qtbCutoff.TabIndex = 53
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel4.Location = New System.Drawing.Point(134, 186)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(98, 13)
        Me.TeltanorLabel4.TabIndex = 54
        Me.TeltanorLabel4.Text = "BELRERA Cutoff Day:"
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = True
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel5.Location = New System.Drawing.Point(265, 186)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(258, 26)
        Me.TeltanorLabel5.TabIndex = 55
        Me.TeltanorLabel5.Text = "Prior months transactions sent after this day of the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "current month are dat" & _
    "ed the first of the current month."
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'qchkCreateReport
        '
        Me.qchkCreateReport.AutoSize = True
        Me.qchkCreateReport.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkCreateReport.Location = New System.Drawing.Point(144, 224)
        Me.qchkCreateReport.Name = "qchkCreateReport"
        Me.qchkCreateReport.Size = New System.Drawing.Size(107, 17)
        Me.qchkCreateReport.TabIndex = 56
        Me.qchkCreateReport.Text = "Period 998 Entry:"
        Me.qchkCreateReport.UseVisualStyleBackColor = True
        '
        'ucGLXPRT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qchkCreateReport)
        Me.Controls.Add(Me.TeltanorLabel5)
        Me.Controls.Add(Me.TeltanorLabel4)
        Me.Controls.Add(Me.qtbCutoff)
        Me.Controls.Add(Me.qcmbReportType)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.qcmbReferenceType)
        Me.Controls.Add(Me.TeltanorLabel3)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qdtpDateEnd)
        Me.Controls.Add(Me.qlblDate)
        Me.Controls.Add(Me.qdtpDateStart)
        Me.Controls.Add(Me.qtxtBxRepTitle)
        Me.Controls.Add(Me.qlblRepTitle3)
        Me.Name = "ucGLXPRT"
        Me.Size = New System.Drawing.Size(693, 280)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qtxtBxRepTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlblRepTitle3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblDate As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdtpDateStart As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdtpDateEnd As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qcmbReferenceType As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbReportType As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtbCutoff As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel5 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qchkCreateReport As System.Windows.Forms.CheckBox

End Class

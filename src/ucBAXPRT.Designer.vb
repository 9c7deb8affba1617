<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucBAXPRT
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
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtbInterim = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcmbReportType = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbInterfaceType = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdtpDateEnd = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qlblDate = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdtpDateStart = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qtxtBxRepTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblRepTitle3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.SuspendLayout()
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(106, 164)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(81, 13)
        Me.TeltanorLabel4.TabIndex = 68
        Me.TeltanorLabel4.Text = "Interim Number:"
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'qtbInterim
        '
        Me.qtbInterim.AllowNegativeNumbers = False
        Me.qtbInterim.AssociateLabel = Nothing
        Me.qtbInterim.AssociateLabelAutoSize = False
        Me.qtbInterim.AssociateLabelHighlightOnFocus = False
        Me.qtbInterim.AssociateLabelPadding = 0
        Me.qtbInterim.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.[Default]
        Me.qtbInterim.AssociateLabelText = Nothing
        Me.qtbInterim.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbInterim.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbInterim.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbInterim.ChangeBackColorOnFocus = True
        Me.qtbInterim.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtbInterim.Editable = True
        Me.qtbInterim.EnforceLowerCase = False
        Me.qtbInterim.EnforceNormalCase = False
        Me.qtbInterim.EnforceUpperCase = False
        Me.qtbInterim.HasAssociateLabel = False
        Me.qtbInterim.Location = New System.Drawing.Point(193, 161)
        Me.qtbInterim.MaxLength = 1
        Me.qtbInterim.MoneyPrecision = 2
        Me.qtbInterim.Name = "qtbInterim"
        Me.qtbInterim.Size = New System.Drawing.Size(21, 20)
        Me.qtbInterim.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbInterim.StripTabsFromClipboardText = True
        Me.qtbInterim.TabIndex = 67
        '
        'qcmbReportType
        '
        Me.qcmbReportType.AssociateLabel = Nothing
        Me.qcmbReportType.AssociateLabelAutoSize = False
        Me.qcmbReportType.AssociateLabelHighlightOnFocus = False
        Me.qcmbReportType.AssociateLabelPadding = 0
        Me.qcmbReportType.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.[Default]
        Me.qcmbReportType.AssociateLabelText = Nothing
        Me.qcmbReportType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbReportType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbReportType.BackColor = System.Drawing.Color.White
        Me.qcmbReportType.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbReportType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbReportType.Editable = True
        Me.qcmbReportType.FormattingEnabled = True
        Me.qcmbReportType.GrowOnGotFocus = False
        Me.qcmbReportType.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbReportType.HasAssociateLabel = False
        Me.qcmbReportType.IsMasterFile = False
        Me.qcmbReportType.Items.AddRange(New Object() {"                   ", "1 - Last Name", "2 - Pay Code", "3 - Control Group", "4 - Pay Location"})
        Me.qcmbReportType.Location = New System.Drawing.Point(193, 134)
        Me.qcmbReportType.Name = "qcmbReportType"
        Me.qcmbReportType.Size = New System.Drawing.Size(152, 21)
        Me.qcmbReportType.TabIndex = 65
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(120, 137)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(69, 13)
        Me.TeltanorLabel2.TabIndex = 66
        Me.TeltanorLabel2.Text = "Report Type:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'qcmbInterfaceType
        '
        Me.qcmbInterfaceType.AssociateLabel = Nothing
        Me.qcmbInterfaceType.AssociateLabelAutoSize = False
        Me.qcmbInterfaceType.AssociateLabelHighlightOnFocus = False
        Me.qcmbInterfaceType.AssociateLabelPadding = 0
        Me.qcmbInterfaceType.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.[Default]
        Me.qcmbInterfaceType.AssociateLabelText = Nothing
        Me.qcmbInterfaceType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbInterfaceType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbInterfaceType.BackColor = System.Drawing.Color.White
        Me.qcmbInterfaceType.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbInterfaceType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbInterfaceType.Editable = True
        Me.qcmbInterfaceType.FormattingEnabled = True
        Me.qcmbInterfaceType.GrowOnGotFocus = False
        Me.qcmbInterfaceType.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbInterfaceType.HasAssociateLabel = False
        Me.qcmbInterfaceType.IsMasterFile = False
        Me.qcmbInterfaceType.Items.AddRange(New Object() {"                   ", "1 - Last Name", "2 - Pay Code", "3 - Control Group", "4 - Pay Location"})
        Me.qcmbInterfaceType.Location = New System.Drawing.Point(193, 107)
        Me.qcmbInterfaceType.Name = "qcmbInterfaceType"
        Me.qcmbInterfaceType.Size = New System.Drawing.Size(248, 21)
        Me.qcmbInterfaceType.TabIndex = 63
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(71, 110)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(116, 13)
        Me.TeltanorLabel3.TabIndex = 64
        Me.TeltanorLabel3.Text = "Budget Interface Type:"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(132, 85)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(55, 13)
        Me.TeltanorLabel1.TabIndex = 62
        Me.TeltanorLabel1.Text = "End Date:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qdtpDateEnd
        '
        Me.qdtpDateEnd.AssociateLabel = Nothing
        Me.qdtpDateEnd.AssociateLabelAutoSize = False
        Me.qdtpDateEnd.AssociateLabelHighlightOnFocus = False
        Me.qdtpDateEnd.AssociateLabelPadding = 0
        Me.qdtpDateEnd.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.[Default]
        Me.qdtpDateEnd.AssociateLabelText = Nothing
        Me.qdtpDateEnd.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtpDateEnd.ChangeBackColorOnFocus = True
        Me.qdtpDateEnd.CustomFormat = "MM/dd/yyyy"
        Me.qdtpDateEnd.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.IfEmpty
        Me.qdtpDateEnd.DateOnScreen = New Date(2007, 6, 11, 0, 0, 0, 0)
        Me.qdtpDateEnd.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.CCYYMMDD_ENGLISH
        Me.qdtpDateEnd.Editable = True
        Me.qdtpDateEnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtpDateEnd.HasAssociateLabel = False
        Me.qdtpDateEnd.Location = New System.Drawing.Point(193, 81)
        Me.qdtpDateEnd.Name = "qdtpDateEnd"
        Me.qdtpDateEnd.Size = New System.Drawing.Size(105, 20)
        Me.qdtpDateEnd.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.DatePicker
        Me.qdtpDateEnd.TabIndex = 61
        Me.qdtpDateEnd.TabStop = False
        Me.qdtpDateEnd.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
        '
        'qlblDate
        '
        Me.qlblDate.AutoSize = True
        Me.qlblDate.BorderColor = System.Drawing.Color.Blue
        Me.qlblDate.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblDate.BorderWidth = 1.3!
        Me.qlblDate.Location = New System.Drawing.Point(129, 59)
        Me.qlblDate.Name = "qlblDate"
        Me.qlblDate.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblDate.Size = New System.Drawing.Size(58, 13)
        Me.qlblDate.TabIndex = 60
        Me.qlblDate.Text = "Start Date:"
        Me.qlblDate.WillDrawBorder = True
        '
        'qdtpDateStart
        '
        Me.qdtpDateStart.AssociateLabel = Nothing
        Me.qdtpDateStart.AssociateLabelAutoSize = False
        Me.qdtpDateStart.AssociateLabelHighlightOnFocus = False
        Me.qdtpDateStart.AssociateLabelPadding = 0
        Me.qdtpDateStart.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.[Default]
        Me.qdtpDateStart.AssociateLabelText = Nothing
        Me.qdtpDateStart.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtpDateStart.ChangeBackColorOnFocus = True
        Me.qdtpDateStart.CustomFormat = "MM/dd/yyyy"
        Me.qdtpDateStart.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.IfEmpty
        Me.qdtpDateStart.DateOnScreen = New Date(2007, 6, 11, 0, 0, 0, 0)
        Me.qdtpDateStart.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.CCYYMMDD_ENGLISH
        Me.qdtpDateStart.Editable = True
        Me.qdtpDateStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtpDateStart.HasAssociateLabel = False
        Me.qdtpDateStart.Location = New System.Drawing.Point(193, 55)
        Me.qdtpDateStart.Name = "qdtpDateStart"
        Me.qdtpDateStart.Size = New System.Drawing.Size(105, 20)
        Me.qdtpDateStart.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.DatePicker
        Me.qdtpDateStart.TabIndex = 59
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
        Me.qtxtBxRepTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.[Default]
        Me.qtxtBxRepTitle.AssociateLabelText = Nothing
        Me.qtxtBxRepTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRepTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRepTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRepTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRepTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtBxRepTitle.Editable = True
        Me.qtxtBxRepTitle.EnforceLowerCase = False
        Me.qtxtBxRepTitle.EnforceNormalCase = False
        Me.qtxtBxRepTitle.EnforceUpperCase = False
        Me.qtxtBxRepTitle.HasAssociateLabel = False
        Me.qtxtBxRepTitle.Location = New System.Drawing.Point(193, 29)
        Me.qtxtBxRepTitle.MoneyPrecision = 2
        Me.qtxtBxRepTitle.Name = "qtxtBxRepTitle"
        Me.qtxtBxRepTitle.Size = New System.Drawing.Size(332, 20)
        Me.qtxtBxRepTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxRepTitle.StripTabsFromClipboardText = True
        Me.qtxtBxRepTitle.TabIndex = 57
        '
        'qlblRepTitle3
        '
        Me.qlblRepTitle3.AutoSize = True
        Me.qlblRepTitle3.BorderColor = System.Drawing.Color.Blue
        Me.qlblRepTitle3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblRepTitle3.BorderWidth = 1.3!
        Me.qlblRepTitle3.Location = New System.Drawing.Point(122, 32)
        Me.qlblRepTitle3.Name = "qlblRepTitle3"
        Me.qlblRepTitle3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblRepTitle3.Size = New System.Drawing.Size(65, 13)
        Me.qlblRepTitle3.TabIndex = 58
        Me.qlblRepTitle3.Text = "Report Title:"
        Me.qlblRepTitle3.WillDrawBorder = True
        '
        'ucBAXPRT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TeltanorLabel4)
        Me.Controls.Add(Me.qtbInterim)
        Me.Controls.Add(Me.qcmbReportType)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.qcmbInterfaceType)
        Me.Controls.Add(Me.TeltanorLabel3)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qdtpDateEnd)
        Me.Controls.Add(Me.qlblDate)
        Me.Controls.Add(Me.qdtpDateStart)
        Me.Controls.Add(Me.qtxtBxRepTitle)
        Me.Controls.Add(Me.qlblRepTitle3)
        Me.Name = "ucBAXPRT"
        Me.Size = New System.Drawing.Size(649, 243)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtbInterim As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qcmbReportType As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbInterfaceType As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdtpDateEnd As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qlblDate As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdtpDateStart As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qtxtBxRepTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlblRepTitle3 As TELTANORSystem.GUI.Controls.TELTANORLabel

End Class

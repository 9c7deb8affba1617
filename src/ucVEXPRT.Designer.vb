<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucVEXPRT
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
        Me.qchkIncludeVolded = New System.Windows.Forms.CheckBox()
        Me.qcmbReportType = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblDate = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdtpExtractDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qtxtBxRepTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblRepTitle3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.SuspendLayout()
        '
        'qchkIncludeVolded
        '
        Me.qchkIncludeVolded.AutoSize = True
        Me.qchkIncludeVolded.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkIncludeVolded.Location = New System.Drawing.Point(47, 113)
        Me.qchkIncludeVolded.Name = "qchkIncludeVolded"
        Me.qchkIncludeVolded.Size = New System.Drawing.Size(147, 17)
        Me.qchkIncludeVolded.TabIndex = 70
        Me.qchkIncludeVolded.Text = "Include Vol-Ded Vendors:"
        Me.qchkIncludeVolded.UseVisualStyleBackColor = True
        '
        'qcmbReportType
        '
        Me.qcmbReportType.AssociateLabel = Nothing
        Me.qcmbReportType.AssociateLabelAutoSize = False
        Me.qcmbReportType.AssociateLabelHighlightOnFocus = False
        Me.qcmbReportType.AssociateLabelPadding = 0
        Me.qcmbReportType.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbReportType.AssociateLabelText = Nothing
        Me.qcmbReportType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbReportType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbReportType.BackColor = System.Drawing.Color.White
        Me.qcmbReportType.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbReportType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbReportType.Editable = True
        Me.qcmbReportType.FormattingEnabled = True
        Me.qcmbReportType.GrowOnGotFocus = False
        Me.qcmbReportType.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GTF_None
        Me.qcmbReportType.HasAssociateLabel = False
        Me.qcmbReportType.IsMasterFile = False
        Me.qcmbReportType.Items.AddRange(New Object() {"                   ", "1 - Last Name", "2 - Pay Code", "3 - Control Group", "4 - Pay Location"})
        Me.qcmbReportType.Location = New System.Drawing.Point(180, 86)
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
        Me.TeltanorLabel2.Location = New System.Drawing.Point(107, 89)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(69, 13)
        Me.TeltanorLabel2.TabIndex = 66
        Me.TeltanorLabel2.Text = "Report Type:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'qlblDate
        '
        Me.qlblDate.AutoSize = True
        Me.qlblDate.BorderColor = System.Drawing.Color.Blue
        Me.qlblDate.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblDate.BorderWidth = 1.3!
        Me.qlblDate.Location = New System.Drawing.Point(107, 62)
        Me.qlblDate.Name = "qlblDate"
        Me.qlblDate.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblDate.Size = New System.Drawing.Size(69, 13)
        Me.qlblDate.TabIndex = 60
        Me.qlblDate.Text = "Extract Date:"
        Me.qlblDate.WillDrawBorder = True
        '
        'qdtpExtractDate
        '
        Me.qdtpExtractDate.AssociateLabel = Nothing
        Me.qdtpExtractDate.AssociateLabelAutoSize = False
        Me.qdtpExtractDate.AssociateLabelHighlightOnFocus = False
        Me.qdtpExtractDate.AssociateLabelPadding = 0
        Me.qdtpExtractDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdtpExtractDate.AssociateLabelText = Nothing
        Me.qdtpExtractDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtpExtractDate.ChangeBackColorOnFocus = True
        Me.qdtpExtractDate.CustomFormat = "MM/dd/yyyy"
        Me.qdtpExtractDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.DOES_Default
        Me.qdtpExtractDate.DateOnScreen = New Date(2007, 6, 11, 0, 0, 0, 0)
        Me.qdtpExtractDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.CCYYMMDD
        Me.qdtpExtractDate.Editable = True
        Me.qdtpExtractDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtpExtractDate.HasAssociateLabel = False
        Me.qdtpExtractDate.Location = New System.Drawing.Point(180, 60)
        Me.qdtpExtractDate.Name = "qdtpExtractDate"
        Me.qdtpExtractDate.Size = New System.Drawing.Size(105, 20)
        Me.qdtpExtractDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Standard
        Me.qdtpExtractDate.TabIndex = 59
        Me.qdtpExtractDate.TabStop = False
        Me.qdtpExtractDate.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
        '
        'qtxtBxRepTitle
        '
        Me.qtxtBxRepTitle.AllowNegativeNumbers = False
        Me.qtxtBxRepTitle.AssociateLabel = Nothing
        Me.qtxtBxRepTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRepTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRepTitle.AssociateLabelPadding = 0
        Me.qtxtBxRepTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBxRepTitle.AssociateLabelText = Nothing
        Me.qtxtBxRepTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRepTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRepTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRepTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRepTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Alpha
        Me.qtxtBxRepTitle.Editable = True
        Me.qtxtBxRepTitle.EnforceLowerCase = False
        Me.qtxtBxRepTitle.EnforceNormalCase = False
        Me.qtxtBxRepTitle.EnforceUpperCase = False
        Me.qtxtBxRepTitle.HasAssociateLabel = False
        Me.qtxtBxRepTitle.Location = New System.Drawing.Point(180, 34)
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
        Me.qlblRepTitle3.Location = New System.Drawing.Point(109, 37)
        Me.qlblRepTitle3.Name = "qlblRepTitle3"
        Me.qlblRepTitle3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblRepTitle3.Size = New System.Drawing.Size(65, 13)
        Me.qlblRepTitle3.TabIndex = 58
        Me.qlblRepTitle3.Text = "Report Title:"
        Me.qlblRepTitle3.WillDrawBorder = True
        '
        'ucVEXPRT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qchkIncludeVolded)
        Me.Controls.Add(Me.qcmbReportType)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.qlblDate)
        Me.Controls.Add(Me.qdtpExtractDate)
        Me.Controls.Add(Me.qtxtBxRepTitle)
        Me.Controls.Add(Me.qlblRepTitle3)
        Me.Name = "ucVEXPRT"
        Me.Size = New System.Drawing.Size(631, 158)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qchkIncludeVolded As CheckBox
    Friend WithEvents qcmbReportType As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblDate As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdtpExtractDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qtxtBxRepTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlblRepTitle3 As TELTANORSystem.GUI.Controls.TELTANORLabel

End Class

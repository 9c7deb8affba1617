<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAPBVCM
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
        Me.qchkIncludeVolded = New System.Windows.Forms.CheckBox
        Me.qcmbReportType = New QSSSystem.GUI.Controls.QSSComboBox
        Me.QssLabel2 = New QSSSystem.GUI.Controls.QSSLabel
        Me.qlblDate = New QSSSystem.GUI.Controls.QSSLabel
        Me.qdtpExtractDate = New QSSSystem.GUI.Controls.QSSDateTimePicker2
        Me.qtxtBxRepTitle = New QSSSystem.GUI.Controls.QSSTextBox
        Me.qlblRepTitle3 = New QSSSystem.GUI.Controls.QSSLabel
        Me.SuspendLayout()
        '
        'qchkIncludeVolded
        '
        Me.qchkIncludeVolded.AutoSize = True
        Me.qchkIncludeVolded.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkIncludeVolded.Location = New System.Drawing.Point(44, 115)
        Me.qchkIncludeVolded.Name = "qchkIncludeVolded"
        Me.qchkIncludeVolded.Size = New System.Drawing.Size(147, 17)
        Me.qchkIncludeVolded.TabIndex = 77
        Me.qchkIncludeVolded.Text = "Include Vol-Ded Vendors:"
        Me.qchkIncludeVolded.UseVisualStyleBackColor = True
        '
        'qcmbReportType
        '
        Me.qcmbReportType.AssociateLabel = Nothing
        Me.qcmbReportType.AssociateLabelAutoSize = False
        Me.qcmbReportType.AssociateLabelHighlightOnFocus = False
        Me.qcmbReportType.AssociateLabelPadding = 0
        Me.qcmbReportType.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.TopRight
        Me.qcmbReportType.AssociateLabelText = Nothing
        Me.qcmbReportType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbReportType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbReportType.BackColor = System.Drawing.Color.White
        Me.qcmbReportType.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbReportType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbReportType.Editable = True
        Me.qcmbReportType.FormattingEnabled = True
        Me.qcmbReportType.GrowOnGotFocus = False
        Me.qcmbReportType.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.None
        Me.qcmbReportType.HasAssociateLabel = False
        Me.qcmbReportType.IsMasterFile = False
        Me.qcmbReportType.Items.AddRange(New Object() {"                   ", "1 - Last Name", "2 - Pay Code", "3 - Control Group", "4 - Pay Location"})
        Me.qcmbReportType.Location = New System.Drawing.Point(177, 88)
        Me.qcmbReportType.Name = "qcmbReportType"
        Me.qcmbReportType.Size = New System.Drawing.Size(152, 21)
        Me.qcmbReportType.TabIndex = 75
        '
        'QssLabel2
        '
        Me.QssLabel2.AutoSize = True
        Me.QssLabel2.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel2.BorderWidth = 1.3!
        Me.QssLabel2.Location = New System.Drawing.Point(104, 91)
        Me.QssLabel2.Name = "QssLabel2"
        Me.QssLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel2.Size = New System.Drawing.Size(69, 13)
        Me.QssLabel2.TabIndex = 76
        Me.QssLabel2.Text = "Report Type:"
        Me.QssLabel2.WillDrawBorder = True
        '
        'qlblDate
        '
        Me.qlblDate.AutoSize = True
        Me.qlblDate.BorderColor = System.Drawing.Color.Blue
        Me.qlblDate.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblDate.BorderWidth = 1.3!
        Me.qlblDate.Location = New System.Drawing.Point(104, 64)
        Me.qlblDate.Name = "qlblDate"
        Me.qlblDate.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblDate.Size = New System.Drawing.Size(69, 13)
        Me.qlblDate.TabIndex = 74
        Me.qlblDate.Text = "Extract Date:"
        Me.qlblDate.WillDrawBorder = True
        '
        'qdtpExtractDate
        '
        Me.qdtpExtractDate.AssociateLabel = Nothing
        Me.qdtpExtractDate.AssociateLabelAutoSize = False
        Me.qdtpExtractDate.AssociateLabelHighlightOnFocus = False
        Me.qdtpExtractDate.AssociateLabelPadding = 0
        Me.qdtpExtractDate.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.TopRight
        Me.qdtpExtractDate.AssociateLabelText = Nothing
        Me.qdtpExtractDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtpExtractDate.ChangeBackColorOnFocus = True
        Me.qdtpExtractDate.CustomFormat = "MM/dd/yyyy"
        Me.qdtpExtractDate.DateOnError = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDateOnErrorSpecs.CurrentDate
        Me.qdtpExtractDate.DateOnScreen = New Date(2007, 6, 11, 0, 0, 0, 0)
        Me.qdtpExtractDate.DateTimeFormat = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDateTimeFormat.CCYYMMDDDate
        Me.qdtpExtractDate.Editable = True
        Me.qdtpExtractDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtpExtractDate.HasAssociateLabel = False
        Me.qdtpExtractDate.Location = New System.Drawing.Point(177, 62)
        Me.qdtpExtractDate.Name = "qdtpExtractDate"
        Me.qdtpExtractDate.Size = New System.Drawing.Size(105, 20)
        Me.qdtpExtractDate.Style = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDatePickerStyle.ShortUp2000
        Me.qdtpExtractDate.TabIndex = 73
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
        Me.qtxtBxRepTitle.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.TopRight
        Me.qtxtBxRepTitle.AssociateLabelText = Nothing
        Me.qtxtBxRepTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRepTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRepTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRepTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRepTitle.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtBxRepTitle.Editable = True
        Me.qtxtBxRepTitle.EnforceLowerCase = False
        Me.qtxtBxRepTitle.EnforceNormalCase = False
        Me.qtxtBxRepTitle.EnforceUpperCase = False
        Me.qtxtBxRepTitle.HasAssociateLabel = False
        Me.qtxtBxRepTitle.Location = New System.Drawing.Point(177, 36)
        Me.qtxtBxRepTitle.MoneyPrecision = 2
        Me.qtxtBxRepTitle.Name = "qtxtBxRepTitle"
        Me.qtxtBxRepTitle.Size = New System.Drawing.Size(332, 20)
        Me.qtxtBxRepTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxRepTitle.StripTabsFromClipboardText = True
        Me.qtxtBxRepTitle.TabIndex = 71
        '
        'qlblRepTitle3
        '
        Me.qlblRepTitle3.AutoSize = True
        Me.qlblRepTitle3.BorderColor = System.Drawing.Color.Blue
        Me.qlblRepTitle3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblRepTitle3.BorderWidth = 1.3!
        Me.qlblRepTitle3.Location = New System.Drawing.Point(106, 39)
        Me.qlblRepTitle3.Name = "qlblRepTitle3"
        Me.qlblRepTitle3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblRepTitle3.Size = New System.Drawing.Size(65, 13)
        Me.qlblRepTitle3.TabIndex = 72
        Me.qlblRepTitle3.Text = "Report Title:"
        Me.qlblRepTitle3.WillDrawBorder = True
        '
        'ucAPBVCM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qchkIncludeVolded)
        Me.Controls.Add(Me.qcmbReportType)
        Me.Controls.Add(Me.QssLabel2)
        Me.Controls.Add(Me.qlblDate)
        Me.Controls.Add(Me.qdtpExtractDate)
        Me.Controls.Add(Me.qtxtBxRepTitle)
        Me.Controls.Add(Me.qlblRepTitle3)
        Me.Name = "ucAPBVCM"
        Me.Size = New System.Drawing.Size(631, 158)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qchkIncludeVolded As System.Windows.Forms.CheckBox
    Friend WithEvents qcmbReportType As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents QssLabel2 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qlblDate As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qdtpExtractDate As QSSSystem.GUI.Controls.QSSDateTimePicker2
    Friend WithEvents qtxtBxRepTitle As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qlblRepTitle3 As QSSSystem.GUI.Controls.QSSLabel

End Class

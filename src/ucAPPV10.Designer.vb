<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucAPPV10
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.rdoReportAndUpdate = New System.Windows.Forms.RadioButton()
        Me.rdoReportOnly = New System.Windows.Forms.RadioButton()
        Me.rdoDetail = New System.Windows.Forms.RadioButton()
        Me.rdoSummary = New System.Windows.Forms.RadioButton()
        Me.grpUpdateMode = New System.Windows.Forms.GroupBox()
        Me.grpReportType = New System.Windows.Forms.GroupBox()
        Me.qtbCreatedBy = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.QssLabel5 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qtbCreateDate = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.QssLabel3 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssLabel2 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qtbImportFile = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.QssLabel1 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qtbReportTitle = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qlblTitle = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssLabel4 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qtbRecordCount = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.QssLabel7 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.grpUpdateMode.SuspendLayout()
        Me.grpReportType.SuspendLayout()
        Me.SuspendLayout()
        '
        'rdoReportAndUpdate
        '
        Me.rdoReportAndUpdate.AutoSize = True
        Me.rdoReportAndUpdate.Location = New System.Drawing.Point(25, 23)
        Me.rdoReportAndUpdate.Margin = New System.Windows.Forms.Padding(4)
        Me.rdoReportAndUpdate.Name = "rdoReportAndUpdate"
        Me.rdoReportAndUpdate.Size = New System.Drawing.Size(150, 21)
        Me.rdoReportAndUpdate.TabIndex = 0
        Me.rdoReportAndUpdate.Text = "Report and &Update"
        Me.rdoReportAndUpdate.UseVisualStyleBackColor = True
        '
        'rdoReportOnly
        '
        Me.rdoReportOnly.AutoSize = True
        Me.rdoReportOnly.Checked = True
        Me.rdoReportOnly.Location = New System.Drawing.Point(25, 52)
        Me.rdoReportOnly.Margin = New System.Windows.Forms.Padding(4)
        Me.rdoReportOnly.Name = "rdoReportOnly"
        Me.rdoReportOnly.Size = New System.Drawing.Size(105, 21)
        Me.rdoReportOnly.TabIndex = 1
        Me.rdoReportOnly.TabStop = True
        Me.rdoReportOnly.Text = "&Report Only"
        Me.rdoReportOnly.UseVisualStyleBackColor = True
        '
        'rdoDetail
        '
        Me.rdoDetail.AutoSize = True
        Me.rdoDetail.Checked = True
        Me.rdoDetail.Location = New System.Drawing.Point(25, 23)
        Me.rdoDetail.Margin = New System.Windows.Forms.Padding(4)
        Me.rdoDetail.Name = "rdoDetail"
        Me.rdoDetail.Size = New System.Drawing.Size(65, 21)
        Me.rdoDetail.TabIndex = 0
        Me.rdoDetail.TabStop = True
        Me.rdoDetail.Text = "&Detail"
        Me.rdoDetail.UseVisualStyleBackColor = True
        '
        'rdoSummary
        '
        Me.rdoSummary.AutoSize = True
        Me.rdoSummary.Location = New System.Drawing.Point(25, 52)
        Me.rdoSummary.Margin = New System.Windows.Forms.Padding(4)
        Me.rdoSummary.Name = "rdoSummary"
        Me.rdoSummary.Size = New System.Drawing.Size(88, 21)
        Me.rdoSummary.TabIndex = 1
        Me.rdoSummary.Text = "&Summary"
        Me.rdoSummary.UseVisualStyleBackColor = True
        '
        'grpUpdateMode
        '
        Me.grpUpdateMode.Controls.Add(Me.rdoReportAndUpdate)
        Me.grpUpdateMode.Controls.Add(Me.rdoReportOnly)
        Me.grpUpdateMode.Location = New System.Drawing.Point(237, 123)
        Me.grpUpdateMode.Margin = New System.Windows.Forms.Padding(4)
        Me.grpUpdateMode.Name = "grpUpdateMode"
        Me.grpUpdateMode.Padding = New System.Windows.Forms.Padding(4)
        Me.grpUpdateMode.Size = New System.Drawing.Size(212, 82)
        Me.grpUpdateMode.TabIndex = 9
        Me.grpUpdateMode.TabStop = False
        Me.grpUpdateMode.Text = "Report Mode"
        '
        'grpReportType
        '
        Me.grpReportType.Controls.Add(Me.rdoDetail)
        Me.grpReportType.Controls.Add(Me.rdoSummary)
        Me.grpReportType.Location = New System.Drawing.Point(457, 123)
        Me.grpReportType.Margin = New System.Windows.Forms.Padding(4)
        Me.grpReportType.Name = "grpReportType"
        Me.grpReportType.Padding = New System.Windows.Forms.Padding(4)
        Me.grpReportType.Size = New System.Drawing.Size(156, 82)
        Me.grpReportType.TabIndex = 10
        Me.grpReportType.TabStop = False
        Me.grpReportType.Text = "Report Type"
        '
        'qtbCreatedBy
        '
        Me.qtbCreatedBy.AllowNegativeNumbers = False
        Me.qtbCreatedBy.AssociateLabel = Nothing
        Me.qtbCreatedBy.AssociateLabelAutoSize = False
        Me.qtbCreatedBy.AssociateLabelHighlightOnFocus = False
        Me.qtbCreatedBy.AssociateLabelPadding = 0
        Me.qtbCreatedBy.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.NotSet
        Me.qtbCreatedBy.AssociateLabelText = Nothing
        Me.qtbCreatedBy.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbCreatedBy.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCreatedBy.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbCreatedBy.ChangeBackColorOnFocus = True
        Me.qtbCreatedBy.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NotSet
        Me.qtbCreatedBy.Editable = False
        Me.qtbCreatedBy.EnforceLowerCase = False
        Me.qtbCreatedBy.EnforceNormalCase = False
        Me.qtbCreatedBy.EnforceUpperCase = False
        Me.qtbCreatedBy.HasAssociateLabel = False
        Me.qtbCreatedBy.Location = New System.Drawing.Point(721, 81)
        Me.qtbCreatedBy.Margin = New System.Windows.Forms.Padding(4)
        Me.qtbCreatedBy.MaxLength = 0
        Me.qtbCreatedBy.MoneyPrecision = 2
        Me.qtbCreatedBy.Name = "qtbCreatedBy"
        Me.qtbCreatedBy.ReadOnly = True
        Me.qtbCreatedBy.Size = New System.Drawing.Size(128, 22)
        Me.qtbCreatedBy.TabIndex = 8
        Me.qtbCreatedBy.TabStop = False
        '
        'QssLabel5
        '
        Me.QssLabel5.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel5.BorderWidth = 1.3!
        Me.QssLabel5.Location = New System.Drawing.Point(680, 85)
        Me.QssLabel5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.QssLabel5.Name = "QssLabel5"
        Me.QssLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel5.Size = New System.Drawing.Size(39, 16)
        Me.QssLabel5.TabIndex = 7
        Me.QssLabel5.Text = "by"
        Me.QssLabel5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.QssLabel5.WillDrawBorder = True
        '
        'qtbCreateDate
        '
        Me.qtbCreateDate.AllowNegativeNumbers = False
        Me.qtbCreateDate.AssociateLabel = Nothing
        Me.qtbCreateDate.AssociateLabelAutoSize = False
        Me.qtbCreateDate.AssociateLabelHighlightOnFocus = False
        Me.qtbCreateDate.AssociateLabelPadding = 0
        Me.qtbCreateDate.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.NotSet
        Me.qtbCreateDate.AssociateLabelText = Nothing
        Me.qtbCreateDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbCreateDate.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCreateDate.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbCreateDate.ChangeBackColorOnFocus = True
        Me.qtbCreateDate.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NotSet
        Me.qtbCreateDate.Editable = False
        Me.qtbCreateDate.EnforceLowerCase = False
        Me.qtbCreateDate.EnforceNormalCase = False
        Me.qtbCreateDate.EnforceUpperCase = False
        Me.qtbCreateDate.HasAssociateLabel = False
        Me.qtbCreateDate.Location = New System.Drawing.Point(452, 81)
        Me.qtbCreateDate.Margin = New System.Windows.Forms.Padding(4)
        Me.qtbCreateDate.MaxLength = 0
        Me.qtbCreateDate.MoneyPrecision = 2
        Me.qtbCreateDate.Name = "qtbCreateDate"
        Me.qtbCreateDate.ReadOnly = True
        Me.qtbCreateDate.Size = New System.Drawing.Size(225, 22)
        Me.qtbCreateDate.TabIndex = 6
        Me.qtbCreateDate.TabStop = False
        '
        'QssLabel3
        '
        Me.QssLabel3.AutoSize = True
        Me.QssLabel3.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel3.BorderWidth = 1.3!
        Me.QssLabel3.Location = New System.Drawing.Point(317, 85)
        Me.QssLabel3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.QssLabel3.Name = "QssLabel3"
        Me.QssLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel3.Size = New System.Drawing.Size(56, 17)
        Me.QssLabel3.TabIndex = 4
        Me.QssLabel3.Text = "records"
        Me.QssLabel3.WillDrawBorder = True
        '
        'QssLabel2
        '
        Me.QssLabel2.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel2.BorderWidth = 1.3!
        Me.QssLabel2.Location = New System.Drawing.Point(81, 85)
        Me.QssLabel2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.QssLabel2.Name = "QssLabel2"
        Me.QssLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel2.Size = New System.Drawing.Size(153, 16)
        Me.QssLabel2.TabIndex = 2
        Me.QssLabel2.Text = "Contains:"
        Me.QssLabel2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.QssLabel2.WillDrawBorder = True
        '
        'qtbImportFile
        '
        Me.qtbImportFile.AllowNegativeNumbers = False
        Me.qtbImportFile.AssociateLabel = Nothing
        Me.qtbImportFile.AssociateLabelAutoSize = False
        Me.qtbImportFile.AssociateLabelHighlightOnFocus = False
        Me.qtbImportFile.AssociateLabelPadding = 0
        Me.qtbImportFile.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.NotSet
        Me.qtbImportFile.AssociateLabelText = Nothing
        Me.qtbImportFile.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbImportFile.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbImportFile.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbImportFile.ChangeBackColorOnFocus = True
        Me.qtbImportFile.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NotSet
        Me.qtbImportFile.Editable = True
        Me.qtbImportFile.EnforceLowerCase = False
        Me.qtbImportFile.EnforceNormalCase = False
        Me.qtbImportFile.EnforceUpperCase = False
        Me.qtbImportFile.HasAssociateLabel = False
        Me.qtbImportFile.Location = New System.Drawing.Point(237, 49)
        Me.qtbImportFile.Margin = New System.Windows.Forms.Padding(4)
        Me.qtbImportFile.MaxLength = 30
        Me.qtbImportFile.MoneyPrecision = 2
        Me.qtbImportFile.Name = "qtbImportFile"
        Me.qtbImportFile.Size = New System.Drawing.Size(479, 22)
        Me.qtbImportFile.TabIndex = 1
        '
        'QssLabel1
        '
        Me.QssLabel1.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel1.BorderWidth = 1.3!
        Me.QssLabel1.Location = New System.Drawing.Point(81, 53)
        Me.QssLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.QssLabel1.Name = "QssLabel1"
        Me.QssLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel1.Size = New System.Drawing.Size(153, 16)
        Me.QssLabel1.TabIndex = 0
        Me.QssLabel1.Text = "&Import File:"
        Me.QssLabel1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.QssLabel1.WillDrawBorder = True
        '
        'qtbReportTitle
        '
        Me.qtbReportTitle.AllowNegativeNumbers = False
        Me.qtbReportTitle.AssociateLabel = Nothing
        Me.qtbReportTitle.AssociateLabelAutoSize = False
        Me.qtbReportTitle.AssociateLabelHighlightOnFocus = False
        Me.qtbReportTitle.AssociateLabelPadding = 0
        Me.qtbReportTitle.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.NotSet
        Me.qtbReportTitle.AssociateLabelText = Nothing
        Me.qtbReportTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbReportTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbReportTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbReportTitle.ChangeBackColorOnFocus = True
        Me.qtbReportTitle.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NotSet
        Me.qtbReportTitle.Editable = True
        Me.qtbReportTitle.EnforceLowerCase = False
        Me.qtbReportTitle.EnforceNormalCase = False
        Me.qtbReportTitle.EnforceUpperCase = False
        Me.qtbReportTitle.HasAssociateLabel = False
        Me.qtbReportTitle.Location = New System.Drawing.Point(237, 222)
        Me.qtbReportTitle.Margin = New System.Windows.Forms.Padding(4)
        Me.qtbReportTitle.MaxLength = 30
        Me.qtbReportTitle.MoneyPrecision = 2
        Me.qtbReportTitle.Name = "qtbReportTitle"
        Me.qtbReportTitle.Size = New System.Drawing.Size(479, 22)
        Me.qtbReportTitle.TabIndex = 12
        '
        'qlblTitle
        '
        Me.qlblTitle.BorderColor = System.Drawing.Color.Blue
        Me.qlblTitle.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblTitle.BorderWidth = 1.3!
        Me.qlblTitle.Location = New System.Drawing.Point(81, 226)
        Me.qlblTitle.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.qlblTitle.Name = "qlblTitle"
        Me.qlblTitle.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblTitle.Size = New System.Drawing.Size(153, 16)
        Me.qlblTitle.TabIndex = 11
        Me.qlblTitle.Text = "Report &Title:"
        Me.qlblTitle.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.qlblTitle.WillDrawBorder = True
        '
        'QssLabel4
        '
        Me.QssLabel4.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel4.BorderWidth = 1.3!
        Me.QssLabel4.Location = New System.Drawing.Point(363, 85)
        Me.QssLabel4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.QssLabel4.Name = "QssLabel4"
        Me.QssLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel4.Size = New System.Drawing.Size(87, 16)
        Me.QssLabel4.TabIndex = 5
        Me.QssLabel4.Text = "Created:"
        Me.QssLabel4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.QssLabel4.WillDrawBorder = True
        '
        'qtbRecordCount
        '
        Me.qtbRecordCount.AllowNegativeNumbers = False
        Me.qtbRecordCount.AssociateLabel = Nothing
        Me.qtbRecordCount.AssociateLabelAutoSize = False
        Me.qtbRecordCount.AssociateLabelHighlightOnFocus = False
        Me.qtbRecordCount.AssociateLabelPadding = 0
        Me.qtbRecordCount.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.NotSet
        Me.qtbRecordCount.AssociateLabelText = Nothing
        Me.qtbRecordCount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbRecordCount.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbRecordCount.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbRecordCount.ChangeBackColorOnFocus = True
        Me.qtbRecordCount.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NotSet
        Me.qtbRecordCount.Editable = False
        Me.qtbRecordCount.EnforceLowerCase = False
        Me.qtbRecordCount.EnforceNormalCase = False
        Me.qtbRecordCount.EnforceUpperCase = False
        Me.qtbRecordCount.HasAssociateLabel = False
        Me.qtbRecordCount.Location = New System.Drawing.Point(237, 81)
        Me.qtbRecordCount.Margin = New System.Windows.Forms.Padding(4)
        Me.qtbRecordCount.MaxLength = 0
        Me.qtbRecordCount.MoneyPrecision = 2
        Me.qtbRecordCount.Name = "qtbRecordCount"
        Me.qtbRecordCount.ReadOnly = True
        Me.qtbRecordCount.Size = New System.Drawing.Size(75, 22)
        Me.qtbRecordCount.TabIndex = 3
        Me.qtbRecordCount.TabStop = False
        Me.qtbRecordCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'QssLabel7
        '
        Me.QssLabel7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.QssLabel7.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.QssLabel7.BorderWidth = 1.3!
        Me.QssLabel7.Location = New System.Drawing.Point(0, 116)
        Me.QssLabel7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.QssLabel7.Name = "QssLabel7"
        Me.QssLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel7.Size = New System.Drawing.Size(897, 2)
        Me.QssLabel7.TabIndex = 13
        Me.QssLabel7.Text = "QssLabel7"
        Me.QssLabel7.WillDrawBorder = True
        '
        'ucAPPV10
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.QssLabel7)
        Me.Controls.Add(Me.grpReportType)
        Me.Controls.Add(Me.grpUpdateMode)
        Me.Controls.Add(Me.qtbCreatedBy)
        Me.Controls.Add(Me.QssLabel5)
        Me.Controls.Add(Me.qtbCreateDate)
        Me.Controls.Add(Me.QssLabel3)
        Me.Controls.Add(Me.QssLabel2)
        Me.Controls.Add(Me.qtbRecordCount)
        Me.Controls.Add(Me.qtbImportFile)
        Me.Controls.Add(Me.QssLabel1)
        Me.Controls.Add(Me.qtbReportTitle)
        Me.Controls.Add(Me.qlblTitle)
        Me.Controls.Add(Me.QssLabel4)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "ucAPPV10"
        Me.Size = New System.Drawing.Size(897, 359)
        Me.grpUpdateMode.ResumeLayout(False)
        Me.grpUpdateMode.PerformLayout()
        Me.grpReportType.ResumeLayout(False)
        Me.grpReportType.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qtbReportTitle As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qlblTitle As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qtbImportFile As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents QssLabel1 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel2 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel3 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel4 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qtbCreateDate As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtbCreatedBy As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents QssLabel5 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents rdoReportAndUpdate As System.Windows.Forms.RadioButton
    Friend WithEvents rdoReportOnly As System.Windows.Forms.RadioButton
    Friend WithEvents rdoDetail As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSummary As System.Windows.Forms.RadioButton
    Friend WithEvents grpUpdateMode As System.Windows.Forms.GroupBox
    Friend WithEvents grpReportType As System.Windows.Forms.GroupBox
    Friend WithEvents qtbRecordCount As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents QssLabel7 As QSSSystem.GUI.Controls.QSSLabel

End Class

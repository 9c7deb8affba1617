<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucARRISE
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
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtbImportFile = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.rdoReportAndUpdate = New System.Windows.Forms.RadioButton
        Me.rdoReportOnly = New System.Windows.Forms.RadioButton
        Me.qlblTitle = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtbReportTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtbRecordSize = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtbModifiedDate = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtbRecordCount = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.pnlSpecs = New System.Windows.Forms.Panel
        Me.qlRecordSize = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.pnlSpecs.SuspendLayout()
        Me.SuspendLayout()
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(33, 52)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(115, 13)
        Me.TeltanorLabel4.TabIndex = 8
        Me.TeltanorLabel4.Text = "Record Size:"
        Me.TeltanorLabel4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(33, 28)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(115, 13)
        Me.TeltanorLabel3.TabIndex = 6
        Me.TeltanorLabel3.Text = "Records:"
        Me.TeltanorLabel3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(33, 4)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(115, 13)
        Me.TeltanorLabel2.TabIndex = 4
        Me.TeltanorLabel2.Text = "Modified:"
        Me.TeltanorLabel2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(67, 79)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(115, 13)
        Me.TeltanorLabel1.TabIndex = 2
        Me.TeltanorLabel1.Text = "Import File Name:"
        Me.TeltanorLabel1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qtbImportFile
        '
        Me.qtbImportFile.AllowNegativeNumbers = False
        Me.qtbImportFile.AssociateLabel = Nothing
        Me.qtbImportFile.AssociateLabelAutoSize = False
        Me.qtbImportFile.AssociateLabelHighlightOnFocus = False
        Me.qtbImportFile.AssociateLabelPadding = 0
        Me.qtbImportFile.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbImportFile.AssociateLabelText = Nothing
        Me.qtbImportFile.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbImportFile.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbImportFile.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbImportFile.ChangeBackColorOnFocus = True
        Me.qtbImportFile.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtbImportFile.Editable = True
        Me.qtbImportFile.EnforceLowerCase = False
        Me.qtbImportFile.EnforceNormalCase = False
        Me.qtbImportFile.EnforceUpperCase = False
        Me.qtbImportFile.HasAssociateLabel = False
        Me.qtbImportFile.Location = New System.Drawing.Point(188, 76)
        Me.qtbImportFile.MaxLength = 28
        Me.qtbImportFile.MoneyPrecision = 2
        Me.qtbImportFile.Name = "qtbImportFile"
        Me.qtbImportFile.Size = New System.Drawing.Size(360, 20)
        Me.qtbImportFile.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbImportFile.StripTabsFromClipboardText = True
        Me.qtbImportFile.TabIndex = 3
        '
        'rdoReportAndUpdate
        '
        Me.rdoReportAndUpdate.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rdoReportAndUpdate.Location = New System.Drawing.Point(72, 46)
        Me.rdoReportAndUpdate.Name = "rdoReportAndUpdate"
        Me.rdoReportAndUpdate.Size = New System.Drawing.Size(126, 24)
        Me.rdoReportAndUpdate.TabIndex = 1
        Me.rdoReportAndUpdate.Text = "Report and Update:"
        Me.rdoReportAndUpdate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rdoReportAndUpdate.UseVisualStyleBackColor = True
        '
        'rdoReportOnly
        '
        Me.rdoReportOnly.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rdoReportOnly.Checked = True
        Me.rdoReportOnly.Location = New System.Drawing.Point(72, 23)
        Me.rdoReportOnly.Name = "rdoReportOnly"
        Me.rdoReportOnly.Size = New System.Drawing.Size(126, 24)
        Me.rdoReportOnly.TabIndex = 0
        Me.rdoReportOnly.TabStop = True
        Me.rdoReportOnly.Text = "Report Only:"
        Me.rdoReportOnly.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rdoReportOnly.UseVisualStyleBackColor = True
        '
        'qlblTitle
        '
        Me.qlblTitle.BorderColor = System.Drawing.Color.Blue
        Me.qlblTitle.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblTitle.BorderWidth = 1.3!
        Me.qlblTitle.Location = New System.Drawing.Point(67, 175)
        Me.qlblTitle.Name = "qlblTitle"
        Me.qlblTitle.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblTitle.Size = New System.Drawing.Size(115, 13)
        Me.qlblTitle.TabIndex = 10
        Me.qlblTitle.Text = "Report Title:"
        Me.qlblTitle.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.qlblTitle.WillDrawBorder = True
        '
        'qtbReportTitle
        '
        Me.qtbReportTitle.AllowNegativeNumbers = False
        Me.qtbReportTitle.AssociateLabel = Nothing
        Me.qtbReportTitle.AssociateLabelAutoSize = False
        Me.qtbReportTitle.AssociateLabelHighlightOnFocus = False
        Me.qtbReportTitle.AssociateLabelPadding = 0
        Me.qtbReportTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbReportTitle.AssociateLabelText = Nothing
        Me.qtbReportTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbReportTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbReportTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbReportTitle.ChangeBackColorOnFocus = True
        Me.qtbReportTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtbReportTitle.Editable = True
        Me.qtbReportTitle.EnforceLowerCase = False
        Me.qtbReportTitle.EnforceNormalCase = False
        Me.qtbReportTitle.EnforceUpperCase = False
        Me.qtbReportTitle.HasAssociateLabel = False
        Me.qtbReportTitle.Location = New System.Drawing.Point(188, 172)
        Me.qtbReportTitle.MaxLength = 30
        Me.qtbReportTitle.MoneyPrecision = 2
        Me.qtbReportTitle.Name = "qtbReportTitle"
        Me.qtbReportTitle.Size = New System.Drawing.Size(360, 20)
        Me.qtbReportTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbReportTitle.StripTabsFromClipboardText = True
        Me.qtbReportTitle.TabIndex = 11
        '
        'qtbRecordSize
        '
        Me.qtbRecordSize.AllowNegativeNumbers = False
        Me.qtbRecordSize.AssociateLabel = Nothing
        Me.qtbRecordSize.AssociateLabelAutoSize = False
        Me.qtbRecordSize.AssociateLabelHighlightOnFocus = False
        Me.qtbRecordSize.AssociateLabelPadding = 0
        Me.qtbRecordSize.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbRecordSize.AssociateLabelText = Nothing
        Me.qtbRecordSize.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbRecordSize.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbRecordSize.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbRecordSize.ChangeBackColorOnFocus = True
        Me.qtbRecordSize.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtbRecordSize.Editable = False
        Me.qtbRecordSize.EnforceLowerCase = False
        Me.qtbRecordSize.EnforceNormalCase = False
        Me.qtbRecordSize.EnforceUpperCase = False
        Me.qtbRecordSize.HasAssociateLabel = False
        Me.qtbRecordSize.Location = New System.Drawing.Point(154, 49)
        Me.qtbRecordSize.MaxLength = 0
        Me.qtbRecordSize.MoneyPrecision = 2
        Me.qtbRecordSize.Name = "qtbRecordSize"
        Me.qtbRecordSize.ReadOnly = True
        Me.qtbRecordSize.Size = New System.Drawing.Size(57, 20)
        Me.qtbRecordSize.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbRecordSize.StripTabsFromClipboardText = True
        Me.qtbRecordSize.TabIndex = 14
        Me.qtbRecordSize.TabStop = False
        Me.qtbRecordSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'qtbModifiedDate
        '
        Me.qtbModifiedDate.AllowNegativeNumbers = False
        Me.qtbModifiedDate.AssociateLabel = Nothing
        Me.qtbModifiedDate.AssociateLabelAutoSize = False
        Me.qtbModifiedDate.AssociateLabelHighlightOnFocus = False
        Me.qtbModifiedDate.AssociateLabelPadding = 0
        Me.qtbModifiedDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbModifiedDate.AssociateLabelText = Nothing
        Me.qtbModifiedDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbModifiedDate.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbModifiedDate.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbModifiedDate.ChangeBackColorOnFocus = True
        Me.qtbModifiedDate.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtbModifiedDate.Editable = False
        Me.qtbModifiedDate.EnforceLowerCase = False
        Me.qtbModifiedDate.EnforceNormalCase = False
        Me.qtbModifiedDate.EnforceUpperCase = False
        Me.qtbModifiedDate.HasAssociateLabel = False
        Me.qtbModifiedDate.Location = New System.Drawing.Point(154, 1)
        Me.qtbModifiedDate.MaxLength = 0
        Me.qtbModifiedDate.MoneyPrecision = 2
        Me.qtbModifiedDate.Name = "qtbModifiedDate"
        Me.qtbModifiedDate.ReadOnly = True
        Me.qtbModifiedDate.Size = New System.Drawing.Size(170, 20)
        Me.qtbModifiedDate.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbModifiedDate.StripTabsFromClipboardText = True
        Me.qtbModifiedDate.TabIndex = 13
        Me.qtbModifiedDate.TabStop = False
        '
        'qtbRecordCount
        '
        Me.qtbRecordCount.AllowNegativeNumbers = False
        Me.qtbRecordCount.AssociateLabel = Nothing
        Me.qtbRecordCount.AssociateLabelAutoSize = False
        Me.qtbRecordCount.AssociateLabelHighlightOnFocus = False
        Me.qtbRecordCount.AssociateLabelPadding = 0
        Me.qtbRecordCount.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbRecordCount.AssociateLabelText = Nothing
        Me.qtbRecordCount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbRecordCount.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbRecordCount.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbRecordCount.ChangeBackColorOnFocus = True
        Me.qtbRecordCount.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtbRecordCount.Editable = False
        Me.qtbRecordCount.EnforceLowerCase = False
        Me.qtbRecordCount.EnforceNormalCase = False
        Me.qtbRecordCount.EnforceUpperCase = False
        Me.qtbRecordCount.HasAssociateLabel = False
        Me.qtbRecordCount.Location = New System.Drawing.Point(154, 25)
        Me.qtbRecordCount.MaxLength = 0
        Me.qtbRecordCount.MoneyPrecision = 2
        Me.qtbRecordCount.Name = "qtbRecordCount"
        Me.qtbRecordCount.ReadOnly = True
        Me.qtbRecordCount.Size = New System.Drawing.Size(57, 20)
        Me.qtbRecordCount.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbRecordCount.StripTabsFromClipboardText = True
        Me.qtbRecordCount.TabIndex = 12
        Me.qtbRecordCount.TabStop = False
        Me.qtbRecordCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pnlSpecs
        '
        Me.pnlSpecs.Controls.Add(Me.qlRecordSize)
        Me.pnlSpecs.Controls.Add(Me.qtbRecordSize)
        Me.pnlSpecs.Controls.Add(Me.qtbModifiedDate)
        Me.pnlSpecs.Controls.Add(Me.qtbRecordCount)
        Me.pnlSpecs.Controls.Add(Me.TeltanorLabel4)
        Me.pnlSpecs.Controls.Add(Me.TeltanorLabel3)
        Me.pnlSpecs.Controls.Add(Me.TeltanorLabel2)
        Me.pnlSpecs.Location = New System.Drawing.Point(34, 98)
        Me.pnlSpecs.Name = "pnlSpecs"
        Me.pnlSpecs.Size = New System.Drawing.Size(514, 72)
        Me.pnlSpecs.TabIndex = 15
        Me.pnlSpecs.Visible = False
        '
        'qlRecordSize
        '
        Me.qlRecordSize.AutoSize = True
        Me.qlRecordSize.BorderColor = System.Drawing.Color.Blue
        Me.qlRecordSize.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlRecordSize.BorderWidth = 1.3!
        Me.qlRecordSize.Location = New System.Drawing.Point(217, 52)
        Me.qlRecordSize.Name = "qlRecordSize"
        Me.qlRecordSize.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlRecordSize.Size = New System.Drawing.Size(32, 13)
        Me.qlRecordSize.TabIndex = 15
        Me.qlRecordSize.Text = "bytes"
        Me.qlRecordSize.WillDrawBorder = True
        '
        'ucARRISE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pnlSpecs)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qtbImportFile)
        Me.Controls.Add(Me.rdoReportAndUpdate)
        Me.Controls.Add(Me.rdoReportOnly)
        Me.Controls.Add(Me.qlblTitle)
        Me.Controls.Add(Me.qtbReportTitle)
        Me.MinimumSize = New System.Drawing.Size(600, 250)
        Me.Name = "ucARRISE"
        Me.Size = New System.Drawing.Size(600, 250)
        Me.pnlSpecs.ResumeLayout(False)
        Me.pnlSpecs.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtbImportFile As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents rdoReportAndUpdate As System.Windows.Forms.RadioButton
    Friend WithEvents rdoReportOnly As System.Windows.Forms.RadioButton
    Friend WithEvents qlblTitle As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtbReportTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbRecordSize As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbModifiedDate As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbRecordCount As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents pnlSpecs As System.Windows.Forms.Panel
    Friend WithEvents qlRecordSize As TELTANORSystem.GUI.Controls.TELTANORLabel

End Class

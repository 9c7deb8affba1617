Imports TELTANORSystem.ConstantsAndStructures

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucVendorCategory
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
  <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Me.qtbCode4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
    Me.qtbCode3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
    Me.qtbCode2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
    Me.qtbCode1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
    Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
    Me.btnLookup = New System.Windows.Forms.Button()
    Me.qtbCode5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
    Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qtbCode9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
    Me.qtbCode8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
    Me.qtbCode7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
    Me.qtbCode6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
    Me.qtbCode10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
    Me.SuspendLayout()
    '
    'qtbCode4
    '
    Me.qtbCode4.AllowNegativeNumbers = False
    Me.qtbCode4.AssociateLabel = Nothing
    Me.qtbCode4.AssociateLabelAutoSize = False
    Me.qtbCode4.AssociateLabelHighlightOnFocus = False
    Me.qtbCode4.AssociateLabelPadding = 0
    Me.qtbCode4.AssociateLabelPosition = CType(0, TELTANOREnumerations.TELTANORCaptionlabelPosition)
    Me.qtbCode4.AssociateLabelText = Nothing
    Me.qtbCode4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.qtbCode4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.qtbCode4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
    Me.qtbCode4.ChangeBackColorOnFocus = True
    Me.qtbCode4.ContentSpec = CType(0, TELTANOREnumerations.TELTANORTextSpec)
    Me.qtbCode4.Editable = True
    Me.qtbCode4.EnforceLowerCase = False
    Me.qtbCode4.EnforceNormalCase = False
    Me.qtbCode4.EnforceUpperCase = False
    Me.qtbCode4.HasAssociateLabel = False
    Me.qtbCode4.Location = New System.Drawing.Point(308, 2)
    Me.qtbCode4.MaxLength = 4
    Me.qtbCode4.MoneyPrecision = 2
    Me.qtbCode4.Name = "qtbCode4"
    Me.qtbCode4.Size = New System.Drawing.Size(51, 20)
    Me.qtbCode4.StripTabsAndNewlinesFromClipboardText = False
    Me.qtbCode4.StripTabsFromClipboardText = True
    Me.qtbCode4.TabIndex = 12
    '
    'qtbCode3
    '
    Me.qtbCode3.AllowNegativeNumbers = False
    Me.qtbCode3.AssociateLabel = Nothing
    Me.qtbCode3.AssociateLabelAutoSize = False
    Me.qtbCode3.AssociateLabelHighlightOnFocus = False
    Me.qtbCode3.AssociateLabelPadding = 0
    Me.qtbCode3.AssociateLabelPosition = CType(0, TELTANOREnumerations.TELTANORCaptionlabelPosition)
    Me.qtbCode3.AssociateLabelText = Nothing
    Me.qtbCode3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.qtbCode3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.qtbCode3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
    Me.qtbCode3.ChangeBackColorOnFocus = True
    Me.qtbCode3.ContentSpec = CType(0, TELTANOREnumerations.TELTANORTextSpec)
    Me.qtbCode3.Editable = True
    Me.qtbCode3.EnforceLowerCase = False
    Me.qtbCode3.EnforceNormalCase = False
    Me.qtbCode3.EnforceUpperCase = False
    Me.qtbCode3.HasAssociateLabel = False
    Me.qtbCode3.Location = New System.Drawing.Point(251, 2)
    Me.qtbCode3.MaxLength = 4
    Me.qtbCode3.MoneyPrecision = 2
    Me.qtbCode3.Name = "qtbCode3"
    Me.qtbCode3.Size = New System.Drawing.Size(51, 20)
    Me.qtbCode3.StripTabsAndNewlinesFromClipboardText = False
    Me.qtbCode3.StripTabsFromClipboardText = True
    Me.qtbCode3.TabIndex = 11
    '
    'qtbCode2
    '
    Me.qtbCode2.AllowNegativeNumbers = False
    Me.qtbCode2.AssociateLabel = Nothing
    Me.qtbCode2.AssociateLabelAutoSize = False
    Me.qtbCode2.AssociateLabelHighlightOnFocus = False
    Me.qtbCode2.AssociateLabelPadding = 0
    Me.qtbCode2.AssociateLabelPosition = CType(0, TELTANOREnumerations.TELTANORCaptionlabelPosition)
    Me.qtbCode2.AssociateLabelText = Nothing
    Me.qtbCode2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.qtbCode2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.qtbCode2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
    Me.qtbCode2.ChangeBackColorOnFocus = True
    Me.qtbCode2.ContentSpec = CType(0, TELTANOREnumerations.TELTANORTextSpec)
    Me.qtbCode2.Editable = True
    Me.qtbCode2.EnforceLowerCase = False
    Me.qtbCode2.EnforceNormalCase = False
    Me.qtbCode2.EnforceUpperCase = False
    Me.qtbCode2.HasAssociateLabel = False
    Me.qtbCode2.Location = New System.Drawing.Point(194, 2)
    Me.qtbCode2.MaxLength = 4
    Me.qtbCode2.MoneyPrecision = 2
    Me.qtbCode2.Name = "qtbCode2"
    Me.qtbCode2.Size = New System.Drawing.Size(51, 20)
    Me.qtbCode2.StripTabsAndNewlinesFromClipboardText = False
    Me.qtbCode2.StripTabsFromClipboardText = True
    Me.qtbCode2.TabIndex = 10
    '
    'qtbCode1
    '
    Me.qtbCode1.AllowNegativeNumbers = False
    Me.qtbCode1.AssociateLabel = Nothing
    Me.qtbCode1.AssociateLabelAutoSize = False
    Me.qtbCode1.AssociateLabelHighlightOnFocus = False
    Me.qtbCode1.AssociateLabelPadding = 0
    Me.qtbCode1.AssociateLabelPosition = CType(0, TELTANOREnumerations.TELTANORCaptionlabelPosition)
    Me.qtbCode1.AssociateLabelText = Nothing
    Me.qtbCode1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.qtbCode1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.qtbCode1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
    Me.qtbCode1.ChangeBackColorOnFocus = True
    Me.qtbCode1.ContentSpec = CType(0, TELTANOREnumerations.TELTANORTextSpec)
    Me.qtbCode1.Editable = True
    Me.qtbCode1.EnforceLowerCase = False
    Me.qtbCode1.EnforceNormalCase = False
    Me.qtbCode1.EnforceUpperCase = False
    Me.qtbCode1.HasAssociateLabel = False
    Me.qtbCode1.Location = New System.Drawing.Point(137, 2)
    Me.qtbCode1.MaxLength = 4
    Me.qtbCode1.MoneyPrecision = 2
    Me.qtbCode1.Name = "qtbCode1"
    Me.qtbCode1.Size = New System.Drawing.Size(51, 20)
    Me.qtbCode1.StripTabsAndNewlinesFromClipboardText = False
    Me.qtbCode1.StripTabsFromClipboardText = True
    Me.qtbCode1.TabIndex = 9
    '
    'btnLookup
    '
    Me.btnLookup.Location = New System.Drawing.Point(109, 0)
    Me.btnLookup.Name = "btnLookup"
    Me.btnLookup.Size = New System.Drawing.Size(22, 23)
    Me.btnLookup.TabIndex = 8
    Me.ToolTip1.SetToolTip(Me.btnLookup, "Lookup PO Fund")
    Me.btnLookup.UseVisualStyleBackColor = True
    '
    'qtbCode5
    '
    Me.qtbCode5.AllowNegativeNumbers = False
    Me.qtbCode5.AssociateLabel = Nothing
    Me.qtbCode5.AssociateLabelAutoSize = False
    Me.qtbCode5.AssociateLabelHighlightOnFocus = False
    Me.qtbCode5.AssociateLabelPadding = 0
    Me.qtbCode5.AssociateLabelPosition = CType(0, TELTANOREnumerations.TELTANORCaptionlabelPosition)
    Me.qtbCode5.AssociateLabelText = Nothing
    Me.qtbCode5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.qtbCode5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.qtbCode5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
    Me.qtbCode5.ChangeBackColorOnFocus = True
    Me.qtbCode5.ContentSpec = CType(0, TELTANOREnumerations.TELTANORTextSpec)
    Me.qtbCode5.Editable = True
    Me.qtbCode5.EnforceLowerCase = False
    Me.qtbCode5.EnforceNormalCase = False
    Me.qtbCode5.EnforceUpperCase = False
    Me.qtbCode5.HasAssociateLabel = False
    Me.qtbCode5.Location = New System.Drawing.Point(365, 2)
    Me.qtbCode5.MaxLength = 4
    Me.qtbCode5.MoneyPrecision = 2
    Me.qtbCode5.Name = "qtbCode5"
    Me.qtbCode5.Size = New System.Drawing.Size(51, 20)
    Me.qtbCode5.StripTabsAndNewlinesFromClipboardText = False
    Me.qtbCode5.StripTabsFromClipboardText = True
    Me.qtbCode5.TabIndex = 13
    '
    'TeltanorLabel1
    '
    Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
    Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.TeltanorLabel1.BorderWidth = 1.3!
    Me.TeltanorLabel1.Location = New System.Drawing.Point(3, 5)
    Me.TeltanorLabel1.Name = "TeltanorLabel1"
    Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
    Me.TeltanorLabel1.Size = New System.Drawing.Size(105, 13)
    Me.TeltanorLabel1.TabIndex = 7
    Me.TeltanorLabel1.Text = "Vendor Category:"
    Me.TeltanorLabel1.TextAlign = System.Drawing.ContentAlignment.TopRight
    Me.TeltanorLabel1.WillDrawBorder = True
    '
    'qtbCode9
    '
    Me.qtbCode9.AllowNegativeNumbers = False
    Me.qtbCode9.AssociateLabel = Nothing
    Me.qtbCode9.AssociateLabelAutoSize = False
    Me.qtbCode9.AssociateLabelHighlightOnFocus = False
    Me.qtbCode9.AssociateLabelPadding = 0
    Me.qtbCode9.AssociateLabelPosition = CType(0, TELTANOREnumerations.TELTANORCaptionlabelPosition)
    Me.qtbCode9.AssociateLabelText = Nothing
    Me.qtbCode9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.qtbCode9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.qtbCode9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
    Me.qtbCode9.ChangeBackColorOnFocus = True
    Me.qtbCode9.ContentSpec = CType(0, TELTANOREnumerations.TELTANORTextSpec)
    Me.qtbCode9.Editable = True
    Me.qtbCode9.EnforceLowerCase = False
    Me.qtbCode9.EnforceNormalCase = False
    Me.qtbCode9.EnforceUpperCase = False
    Me.qtbCode9.HasAssociateLabel = False
    Me.qtbCode9.Location = New System.Drawing.Point(593, 2)
    Me.qtbCode9.MaxLength = 4
    Me.qtbCode9.MoneyPrecision = 2
    Me.qtbCode9.Name = "qtbCode9"
    Me.qtbCode9.Size = New System.Drawing.Size(51, 20)
    Me.qtbCode9.StripTabsAndNewlinesFromClipboardText = False
    Me.qtbCode9.StripTabsFromClipboardText = True
    Me.qtbCode9.TabIndex = 17
    '
    'qtbCode8
    '
    Me.qtbCode8.AllowNegativeNumbers = False
    Me.qtbCode8.AssociateLabel = Nothing
    Me.qtbCode8.AssociateLabelAutoSize = False
    Me.qtbCode8.AssociateLabelHighlightOnFocus = False
    Me.qtbCode8.AssociateLabelPadding = 0
    Me.qtbCode8.AssociateLabelPosition = CType(0, TELTANOREnumerations.TELTANORCaptionlabelPosition)
    Me.qtbCode8.AssociateLabelText = Nothing
    Me.qtbCode8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.qtbCode8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.qtbCode8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
    Me.qtbCode8.ChangeBackColorOnFocus = True
    Me.qtbCode8.ContentSpec = CType(0, TELTANOREnumerations.TELTANORTextSpec)
    Me.qtbCode8.Editable = True
    Me.qtbCode8.EnforceLowerCase = False
    Me.qtbCode8.EnforceNormalCase = False
    Me.qtbCode8.EnforceUpperCase = False
    Me.qtbCode8.HasAssociateLabel = False
    Me.qtbCode8.Location = New System.Drawing.Point(536, 2)
    Me.qtbCode8.MaxLength = 4
    Me.qtbCode8.MoneyPrecision = 2
    Me.qtbCode8.Name = "qtbCode8"
    Me.qtbCode8.Size = New System.Drawing.Size(51, 20)
    Me.qtbCode8.StripTabsAndNewlinesFromClipboardText = False
    Me.qtbCode8.StripTabsFromClipboardText = True
    Me.qtbCode8.TabIndex = 16
    '
    'qtbCode7
    '
    Me.qtbCode7.AllowNegativeNumbers = False
    Me.qtbCode7.AssociateLabel = Nothing
    Me.qtbCode7.AssociateLabelAutoSize = False
    Me.qtbCode7.AssociateLabelHighlightOnFocus = False
    Me.qtbCode7.AssociateLabelPadding = 0
    Me.qtbCode7.AssociateLabelPosition = CType(0, TELTANOREnumerations.TELTANORCaptionlabelPosition)
    Me.qtbCode7.AssociateLabelText = Nothing
    Me.qtbCode7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.qtbCode7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.qtbCode7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
    Me.qtbCode7.ChangeBackColorOnFocus = True
    Me.qtbCode7.ContentSpec = CType(0, TELTANOREnumerations.TELTANORTextSpec)
    Me.qtbCode7.Editable = True
    Me.qtbCode7.EnforceLowerCase = False
    Me.qtbCode7.EnforceNormalCase = False
    Me.qtbCode7.EnforceUpperCase = False
    Me.qtbCode7.HasAssociateLabel = False
    Me.qtbCode7.Location = New System.Drawing.Point(479, 2)
    Me.qtbCode7.MaxLength = 4
    Me.qtbCode7.MoneyPrecision = 2
    Me.qtbCode7.Name = "qtbCode7"
    Me.qtbCode7.Size = New System.Drawing.Size(51, 20)
    Me.qtbCode7.StripTabsAndNewlinesFromClipboardText = False
    Me.qtbCode7.StripTabsFromClipboardText = True
    Me.qtbCode7.TabIndex = 15
    '
    'qtbCode6
    '
    Me.qtbCode6.AllowNegativeNumbers = False
    Me.qtbCode6.AssociateLabel = Nothing
    Me.qtbCode6.AssociateLabelAutoSize = False
    Me.qtbCode6.AssociateLabelHighlightOnFocus = False
    Me.qtbCode6.AssociateLabelPadding = 0
    Me.qtbCode6.AssociateLabelPosition = CType(0, TELTANOREnumerations.TELTANORCaptionlabelPosition)
    Me.qtbCode6.AssociateLabelText = Nothing
    Me.qtbCode6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.qtbCode6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.qtbCode6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
    Me.qtbCode6.ChangeBackColorOnFocus = True
    Me.qtbCode6.ContentSpec = CType(0, TELTANOREnumerations.TELTANORTextSpec)
    Me.qtbCode6.Editable = True
    Me.qtbCode6.EnforceLowerCase = False
    Me.qtbCode6.EnforceNormalCase = False
    Me.qtbCode6.EnforceUpperCase = False
    Me.qtbCode6.HasAssociateLabel = False
    Me.qtbCode6.Location = New System.Drawing.Point(422, 2)
    Me.qtbCode6.MaxLength = 4
    Me.qtbCode6.MoneyPrecision = 2
    Me.qtbCode6.Name = "qtbCode6"
    Me.qtbCode6.Size = New System.Drawing.Size(51, 20)
    Me.qtbCode6.StripTabsAndNewlinesFromClipboardText = False
    Me.qtbCode6.StripTabsFromClipboardText = True
    Me.qtbCode6.TabIndex = 14
    '
    'qtbCode10
    '
    Me.qtbCode10.AllowNegativeNumbers = False
    Me.qtbCode10.AssociateLabel = Nothing
    Me.qtbCode10.AssociateLabelAutoSize = False
    Me.qtbCode10.AssociateLabelHighlightOnFocus = False
    Me.qtbCode10.AssociateLabelPadding = 0
    Me.qtbCode10.AssociateLabelPosition = CType(0, TELTANOREnumerations.TELTANORCaptionlabelPosition)
    Me.qtbCode10.AssociateLabelText = Nothing
    Me.qtbCode10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.qtbCode10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.qtbCode10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
    Me.qtbCode10.ChangeBackColorOnFocus = True
    Me.qtbCode10.ContentSpec = CType(0, TELTANOREnumerations.TELTANORTextSpec)
    Me.qtbCode10.Editable = True
    Me.qtbCode10.EnforceLowerCase = False
    Me.qtbCode10.EnforceNormalCase = False
    Me.qtbCode10.EnforceUpperCase = False
    Me.qtbCode10.HasAssociateLabel = False
    Me.qtbCode10.Location = New System.Drawing.Point(650, 2)
    Me.qtbCode10.MaxLength = 4
    Me.qtbCode10.MoneyPrecision = 2
    Me.qtbCode10.Name = "qtbCode10"
    Me.qtbCode10.Size = New System.Drawing.Size(51, 20)
    Me.qtbCode10.StripTabsAndNewlinesFromClipboardText = False
    Me.qtbCode10.StripTabsFromClipboardText = True
    Me.qtbCode10.TabIndex = 18
    '
    'ucVendorCategory
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.Controls.Add(Me.qtbCode9)
    Me.Controls.Add(Me.qtbCode8)
    Me.Controls.Add(Me.qtbCode7)
    Me.Controls.Add(Me.qtbCode6)
    Me.Controls.Add(Me.qtbCode10)
    Me.Controls.Add(Me.qtbCode4)
    Me.Controls.Add(Me.qtbCode3)
    Me.Controls.Add(Me.qtbCode2)
    Me.Controls.Add(Me.qtbCode1)
    Me.Controls.Add(Me.qtbCode5)
    Me.Controls.Add(Me.btnLookup)
    Me.Controls.Add(Me.TeltanorLabel1)
    Me.Name = "ucVendorCategory"
    Me.Size = New System.Drawing.Size(710, 23)
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents qtbCode4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
  Friend WithEvents qtbCode3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
  Friend WithEvents qtbCode2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
  Friend WithEvents qtbCode1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
  Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
  Friend WithEvents btnLookup As System.Windows.Forms.Button
  Friend WithEvents qtbCode5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
  Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
  Friend WithEvents qtbCode9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
  Friend WithEvents qtbCode8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
  Friend WithEvents qtbCode7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
  Friend WithEvents qtbCode6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
  Friend WithEvents qtbCode10 As TELTANORSystem.GUI.Controls.TELTANORTextBox

End Class

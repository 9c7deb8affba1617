<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPOXEXT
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
    Me.qdatPODateFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.qcboIncludePO = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
    Me.lblUpdate = New System.Windows.Forms.Label()
    Me.qdatPODateTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.qtxtControlFile = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
    Me.lblControlFile = New System.Windows.Forms.Label()
    Me.SuspendLayout()
    '
    'qdatPODateFrom
    '
    Me.qdatPODateFrom.AssociateLabel = Nothing
    Me.qdatPODateFrom.AssociateLabelAutoSize = False
    Me.qdatPODateFrom.AssociateLabelHighlightOnFocus = False
    Me.qdatPODateFrom.AssociateLabelPadding = 0
    Me.qdatPODateFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
    Me.qdatPODateFrom.AssociateLabelText = Nothing
    Me.qdatPODateFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
    Me.qdatPODateFrom.ChangeBackColorOnFocus = True
    Me.qdatPODateFrom.CustomFormat = "MM/dd/yyyy"
    Me.qdatPODateFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.TodaysDate
    Me.qdatPODateFrom.DateOnScreen = New Date(2009, 10, 2, 0, 0, 0, 0)
    Me.qdatPODateFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.FullDateUSA
    Me.qdatPODateFrom.Editable = True
    Me.qdatPODateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
    Me.qdatPODateFrom.HasAssociateLabel = False
    Me.qdatPODateFrom.Location = New System.Drawing.Point(339, 42)
    Me.qdatPODateFrom.Name = "qdatPODateFrom"
    Me.qdatPODateFrom.Size = New System.Drawing.Size(89, 20)
    Me.qdatPODateFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Normal
    Me.qdatPODateFrom.TabIndex = 0
    Me.qdatPODateFrom.TabStop = False
    Me.qdatPODateFrom.Value = New Date(2009, 10, 2, 0, 0, 0, 0)
    '
    'Label1
    '
    Me.Label1.Location = New System.Drawing.Point(251, 42)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(82, 18)
    Me.Label1.TabIndex = 4
    Me.Label1.Text = "PO Date From:"
    Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'qcboIncludePO
    '
    Me.qcboIncludePO.AssociateLabel = Nothing
    Me.qcboIncludePO.AssociateLabelAutoSize = False
    Me.qcboIncludePO.AssociateLabelHighlightOnFocus = False
    Me.qcboIncludePO.AssociateLabelPadding = 0
    Me.qcboIncludePO.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
    Me.qcboIncludePO.AssociateLabelText = Nothing
    Me.qcboIncludePO.BackColor = System.Drawing.Color.White
    Me.qcboIncludePO.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
    Me.qcboIncludePO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.qcboIncludePO.Editable = True
    Me.qcboIncludePO.FormattingEnabled = True
    Me.qcboIncludePO.GrowOnGotFocus = False
    Me.qcboIncludePO.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
    Me.qcboIncludePO.HasAssociateLabel = False
    Me.qcboIncludePO.IsMasterFile = False
    Me.qcboIncludePO.Items.AddRange(New Object() {"1 - Vendor Name", "2 - PO Number"})
    Me.qcboIncludePO.Location = New System.Drawing.Point(339, 94)
    Me.qcboIncludePO.Name = "qcboIncludePO"
    Me.qcboIncludePO.Size = New System.Drawing.Size(49, 21)
    Me.qcboIncludePO.TabIndex = 2
    '
    'lblUpdate
    '
    Me.lblUpdate.Location = New System.Drawing.Point(206, 97)
    Me.lblUpdate.Name = "lblUpdate"
    Me.lblUpdate.Size = New System.Drawing.Size(127, 13)
    Me.lblUpdate.TabIndex = 29
    Me.lblUpdate.Text = "Include non-req PO’s:"
    Me.lblUpdate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'qdatPODateTo
    '
    Me.qdatPODateTo.AssociateLabel = Nothing
    Me.qdatPODateTo.AssociateLabelAutoSize = False
    Me.qdatPODateTo.AssociateLabelHighlightOnFocus = False
    Me.qdatPODateTo.AssociateLabelPadding = 0
    Me.qdatPODateTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
    Me.qdatPODateTo.AssociateLabelText = Nothing
    Me.qdatPODateTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
    Me.qdatPODateTo.ChangeBackColorOnFocus = True
    Me.qdatPODateTo.CustomFormat = "MM/dd/yyyy"
    Me.qdatPODateTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.TodaysDate
    Me.qdatPODateTo.DateOnScreen = New Date(2009, 10, 2, 0, 0, 0, 0)
    Me.qdatPODateTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.FullDateUSA
    Me.qdatPODateTo.Editable = True
    Me.qdatPODateTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
    Me.qdatPODateTo.HasAssociateLabel = False
    Me.qdatPODateTo.Location = New System.Drawing.Point(339, 68)
    Me.qdatPODateTo.Name = "qdatPODateTo"
    Me.qdatPODateTo.Size = New System.Drawing.Size(89, 20)
    Me.qdatPODateTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Normal
    Me.qdatPODateTo.TabIndex = 1
    Me.qdatPODateTo.TabStop = False
    Me.qdatPODateTo.Value = New Date(2009, 10, 2, 0, 0, 0, 0)
    '
    'Label2
    '
    Me.Label2.Location = New System.Drawing.Point(249, 68)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(84, 18)
    Me.Label2.TabIndex = 31
    Me.Label2.Text = "PO Date To:"
    Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'qtxtControlFile
    '
    Me.qtxtControlFile.AllowNegativeNumbers = False
    Me.qtxtControlFile.AssociateLabel = Nothing
    Me.qtxtControlFile.AssociateLabelAutoSize = False
    Me.qtxtControlFile.AssociateLabelHighlightOnFocus = False
    Me.qtxtControlFile.AssociateLabelPadding = 0
    Me.qtxtControlFile.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
    Me.qtxtControlFile.AssociateLabelText = Nothing
    Me.qtxtControlFile.BackColor = System.Drawing.Color.White
    Me.qtxtControlFile.BackColorOnFocus = System.Drawing.Color.White
    Me.qtxtControlFile.BackColorOnUnEditable = System.Drawing.Color.White
    Me.qtxtControlFile.ChangeBackColorOnFocus = True
    Me.qtxtControlFile.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
    Me.qtxtControlFile.Editable = True
    Me.qtxtControlFile.EnforceLowerCase = False
    Me.qtxtControlFile.EnforceNormalCase = False
    Me.qtxtControlFile.EnforceUpperCase = False
    Me.qtxtControlFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.qtxtControlFile.HasAssociateLabel = False
    Me.qtxtControlFile.Location = New System.Drawing.Point(339, 121)
    Me.qtxtControlFile.MaxLength = 17
    Me.qtxtControlFile.MoneyPrecision = 2
    Me.qtxtControlFile.Name = "qtxtControlFile"
    Me.qtxtControlFile.Size = New System.Drawing.Size(271, 23)
    Me.qtxtControlFile.StripTabsAndNewlinesFromClipboardText = False
    Me.qtxtControlFile.StripTabsFromClipboardText = True
    Me.qtxtControlFile.TabIndex = 33
    '
    'lblControlFile
    '
    Me.lblControlFile.Location = New System.Drawing.Point(109, 122)
    Me.lblControlFile.Name = "lblControlFile"
    Me.lblControlFile.Size = New System.Drawing.Size(224, 17)
    Me.lblControlFile.TabIndex = 32
    Me.lblControlFile.Text = "POXEXT File : "
    Me.lblControlFile.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'ucPOXEXT
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.Controls.Add(Me.qtxtControlFile)
    Me.Controls.Add(Me.lblControlFile)
    Me.Controls.Add(Me.qdatPODateTo)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.qcboIncludePO)
    Me.Controls.Add(Me.lblUpdate)
    Me.Controls.Add(Me.qdatPODateFrom)
    Me.Controls.Add(Me.Label1)
    Me.Name = "ucPOXEXT"
    Me.Size = New System.Drawing.Size(700, 166)
    Me.ResumeLayout(False)
    Me.PerformLayout

End Sub
  Friend WithEvents qdatPODateFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents qcboIncludePO As TELTANORSystem.GUI.Controls.TELTANORComboBox
  Friend WithEvents lblUpdate As System.Windows.Forms.Label
  Friend WithEvents qdatPODateTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents qtxtControlFile As TELTANORSystem.GUI.Controls.TELTANORTextBox
  Friend WithEvents lblControlFile As System.Windows.Forms.Label

End Class

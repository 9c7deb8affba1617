<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucWARBRDSC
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
        Me.lblReptName = New System.Windows.Forms.Label()
        Me.qtxtReptTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.qchkIncAccountDetail = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.qdatFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.lblOrigPosting = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.qdatTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.qtxtFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.qtxtTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblRunMode = New System.Windows.Forms.Label()
        Me.qcboSort = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.SuspendLayout()
        '
        'lblReptName
        '
        Me.lblReptName.AutoSize = True
        Me.lblReptName.Location = New System.Drawing.Point(166, 65)
        Me.lblReptName.Name = "lblReptName"
        Me.lblReptName.Size = New System.Drawing.Size(68, 13)
        Me.lblReptName.TabIndex = 93
        Me.lblReptName.Text = "Report Title :"
        '
        'qtxtReptTitle
        '
        Me.qtxtReptTitle.AllowNegativeNumbers = False
        Me.qtxtReptTitle.AssociateLabel = Nothing
        Me.qtxtReptTitle.AssociateLabelAutoSize = False
        Me.qtxtReptTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtReptTitle.AssociateLabelPadding = 0
        Me.qtxtReptTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtReptTitle.AssociateLabelText = Nothing
        Me.qtxtReptTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReptTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReptTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReptTitle.ChangeBackColorOnFocus = True
        Me.qtxtReptTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Default
        Me.qtxtReptTitle.Editable = True
        Me.qtxtReptTitle.EnforceLowerCase = False
        Me.qtxtReptTitle.EnforceNormalCase = False
        Me.qtxtReptTitle.EnforceUpperCase = False
        Me.qtxtReptTitle.HasAssociateLabel = False
        Me.qtxtReptTitle.Location = New System.Drawing.Point(240, 61)
        Me.qtxtReptTitle.MaxLength = 30
        Me.qtxtReptTitle.MoneyPrecision = 2
        Me.qtxtReptTitle.Name = "qtxtReptTitle"
        Me.qtxtReptTitle.Size = New System.Drawing.Size(288, 20)
        Me.qtxtReptTitle.TabIndex = 92
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(21, 81)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(213, 20)
        Me.Label1.TabIndex = 95
        Me.Label1.Text = "With Account Detail :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qchkIncAccountDetail
        '
        Me.qchkIncAccountDetail.AutoSize = True
        Me.qchkIncAccountDetail.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkIncAccountDetail.Editable = True
        Me.qchkIncAccountDetail.Location = New System.Drawing.Point(240, 87)
        Me.qchkIncAccountDetail.Name = "qchkIncAccountDetail"
        Me.qchkIncAccountDetail.Size = New System.Drawing.Size(15, 14)
        Me.qchkIncAccountDetail.TabIndex = 94
        Me.qchkIncAccountDetail.UseVisualStyleBackColor = True
        '
        'qdatFrom
        '
        Me.qdatFrom.AssociateLabel = Nothing
        Me.qdatFrom.AssociateLabelAutoSize = False
        Me.qdatFrom.AssociateLabelHighlightOnFocus = False
        Me.qdatFrom.AssociateLabelPadding = 0
        Me.qdatFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qdatFrom.AssociateLabelText = Nothing
        Me.qdatFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatFrom.ChangeBackColorOnFocus = True
        Me.qdatFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdatFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.DefaultDate
        Me.qdatFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.Format_MM_dd_yyyy
        Me.qdatFrom.Editable = True
        Me.qdatFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatFrom.HasAssociateLabel = False
        Me.qdatFrom.Location = New System.Drawing.Point(240, 107)
        Me.qdatFrom.Name = "qdatFrom"
        Me.qdatFrom.Size = New System.Drawing.Size(89, 20)
        Me.qdatFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.UpDown
        Me.qdatFrom.TabIndex = 96
        Me.qdatFrom.TabStop = False
        Me.qdatFrom.Value = New Date(2009, 10, 2, 0, 0, 0, 0)
        '
        'lblOrigPosting
        '
        Me.lblOrigPosting.Location = New System.Drawing.Point(75, 108)
        Me.lblOrigPosting.Name = "lblOrigPosting"
        Me.lblOrigPosting.Size = New System.Drawing.Size(159, 18)
        Me.lblOrigPosting.TabIndex = 97
        Me.lblOrigPosting.Text = "Date Issued Range :"
        Me.lblOrigPosting.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(335, 107)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(12, 18)
        Me.Label2.TabIndex = 98
        Me.Label2.Text = "-"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qdatTo
        '
        Me.qdatTo.AssociateLabel = Nothing
        Me.qdatTo.AssociateLabelAutoSize = False
        Me.qdatTo.AssociateLabelHighlightOnFocus = False
        Me.qdatTo.AssociateLabelPadding = 0
        Me.qdatTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qdatTo.AssociateLabelText = Nothing
        Me.qdatTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatTo.ChangeBackColorOnFocus = True
        Me.qdatTo.CustomFormat = "MM/dd/yyyy"
        Me.qdatTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.DefaultDate
        Me.qdatTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.Format_MM_dd_yyyy
        Me.qdatTo.Editable = True
        Me.qdatTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatTo.HasAssociateLabel = False
        Me.qdatTo.Location = New System.Drawing.Point(353, 106)
        Me.qdatTo.Name = "qdatTo"
        Me.qdatTo.Size = New System.Drawing.Size(89, 20)
        Me.qdatTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.UpDown
        Me.qdatTo.TabIndex = 99
        Me.qdatTo.TabStop = False
        Me.qdatTo.Value = New Date(2009, 10, 2, 0, 0, 0, 0)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(75, 130)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(159, 18)
        Me.Label3.TabIndex = 100
        Me.Label3.Text = "Warrant Number Range :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtxtFrom
        '
        Me.qtxtFrom.AllowNegativeNumbers = False
        Me.qtxtFrom.AssociateLabel = Nothing
        Me.qtxtFrom.AssociateLabelAutoSize = False
        Me.qtxtFrom.AssociateLabelHighlightOnFocus = False
        Me.qtxtFrom.AssociateLabelPadding = 0
        Me.qtxtFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtFrom.AssociateLabelText = Nothing
        Me.qtxtFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFrom.ChangeBackColorOnFocus = True
        Me.qtxtFrom.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Default
        Me.qtxtFrom.Editable = True
        Me.qtxtFrom.EnforceLowerCase = False
        Me.qtxtFrom.EnforceNormalCase = False
        Me.qtxtFrom.EnforceUpperCase = False
        Me.qtxtFrom.HasAssociateLabel = False
        Me.qtxtFrom.Location = New System.Drawing.Point(240, 133)
        Me.qtxtFrom.MaxLength = 8
        Me.qtxtFrom.MoneyPrecision = 2
        Me.qtxtFrom.Name = "qtxtFrom"
        Me.qtxtFrom.Size = New System.Drawing.Size(89, 20)
        Me.qtxtFrom.TabIndex = 101
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(335, 130)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(12, 18)
        Me.Label4.TabIndex = 102
        Me.Label4.Text = "-"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtxtTo
        '
        Me.qtxtTo.AllowNegativeNumbers = False
        Me.qtxtTo.AssociateLabel = Nothing
        Me.qtxtTo.AssociateLabelAutoSize = False
        Me.qtxtTo.AssociateLabelHighlightOnFocus = False
        Me.qtxtTo.AssociateLabelPadding = 0
        Me.qtxtTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtTo.AssociateLabelText = Nothing
        Me.qtxtTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtTo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtTo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtTo.ChangeBackColorOnFocus = True
        Me.qtxtTo.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Default
        Me.qtxtTo.Editable = True
        Me.qtxtTo.EnforceLowerCase = False
        Me.qtxtTo.EnforceNormalCase = False
        Me.qtxtTo.EnforceUpperCase = False
        Me.qtxtTo.HasAssociateLabel = False
        Me.qtxtTo.Location = New System.Drawing.Point(353, 133)
        Me.qtxtTo.MaxLength = 8
        Me.qtxtTo.MoneyPrecision = 2
        Me.qtxtTo.Name = "qtxtTo"
        Me.qtxtTo.Size = New System.Drawing.Size(89, 20)
        Me.qtxtTo.TabIndex = 103
        '
        'lblRunMode
        '
        Me.lblRunMode.Location = New System.Drawing.Point(130, 163)
        Me.lblRunMode.Name = "lblRunMode"
        Me.lblRunMode.Size = New System.Drawing.Size(104, 13)
        Me.lblRunMode.TabIndex = 105
        Me.lblRunMode.Text = "Sort by :"
        Me.lblRunMode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcboSort
        '
        Me.qcboSort.AssociateLabel = Nothing
        Me.qcboSort.AssociateLabelAutoSize = False
        Me.qcboSort.AssociateLabelHighlightOnFocus = False
        Me.qcboSort.AssociateLabelPadding = 0
        Me.qcboSort.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qcboSort.AssociateLabelText = Nothing
        Me.qcboSort.BackColor = System.Drawing.Color.White
        Me.qcboSort.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboSort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboSort.Editable = True
        Me.qcboSort.FormattingEnabled = True
        Me.qcboSort.GrowOnGotFocus = False
        Me.qcboSort.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboSort.HasAssociateLabel = False
        Me.qcboSort.IsMasterFile = False
        Me.qcboSort.Items.AddRange(New Object() {"1 - Report Only", "2 - Report & Update"})
        Me.qcboSort.Location = New System.Drawing.Point(240, 159)
        Me.qcboSort.Name = "qcboSort"
        Me.qcboSort.Size = New System.Drawing.Size(173, 21)
        Me.qcboSort.TabIndex = 104
        '
        'ucWARBRDSC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblRunMode)
        Me.Controls.Add(Me.qcboSort)
        Me.Controls.Add(Me.qtxtTo)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.qtxtFrom)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.qdatTo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.qdatFrom)
        Me.Controls.Add(Me.lblOrigPosting)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.qchkIncAccountDetail)
        Me.Controls.Add(Me.lblReptName)
        Me.Controls.Add(Me.qtxtReptTitle)
        Me.Name = "ucWARBRDSC"
        Me.Size = New System.Drawing.Size(835, 507)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblReptName As System.Windows.Forms.Label
    Friend WithEvents qtxtReptTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents qchkIncAccountDetail As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents qdatFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents lblOrigPosting As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents qdatTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents qtxtFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents qtxtTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblRunMode As System.Windows.Forms.Label
    Friend WithEvents qcboSort As TELTANORSystem.GUI.Controls.TELTANORComboBox

End Class

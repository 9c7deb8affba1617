<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucPMTEST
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
        Me.qtxtReportTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblReportTitle = New System.Windows.Forms.Label()
        Me.lblSortBy = New System.Windows.Forms.Label()
        Me.qcboType = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.SuspendLayout()
        '
        'qtxtReportTitle
        '
        Me.qtxtReportTitle.AllowNegativeNumbers = False
        Me.qtxtReportTitle.AssociateLabel = Nothing
        Me.qtxtReportTitle.AssociateLabelAutoSize = False
        Me.qtxtReportTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtReportTitle.AssociateLabelPadding = 0
        Me.qtxtReportTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtReportTitle.AssociateLabelText = Nothing
        Me.qtxtReportTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReportTitle.ChangeBackColorOnFocus = True
        Me.qtxtReportTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AnyCombinationCase
        Me.qtxtReportTitle.Editable = True
        Me.qtxtReportTitle.EnforceLowerCase = False
        Me.qtxtReportTitle.EnforceNormalCase = False
        Me.qtxtReportTitle.EnforceUpperCase = False
        Me.qtxtReportTitle.HasAssociateLabel = False
        Me.qtxtReportTitle.Location = New System.Drawing.Point(128, 30)
        Me.qtxtReportTitle.MaxLength = 30
        Me.qtxtReportTitle.MoneyPrecision = CType(2, Short)
        Me.qtxtReportTitle.Name = "qtxtReportTitle"
        Me.qtxtReportTitle.Size = New System.Drawing.Size(377, 20)
        Me.qtxtReportTitle.TabIndex = 71
        '
        'lblReportTitle
        '
        Me.lblReportTitle.Location = New System.Drawing.Point(35, 34)
        Me.lblReportTitle.Name = "lblReportTitle"
        Me.lblReportTitle.Size = New System.Drawing.Size(90, 13)
        Me.lblReportTitle.TabIndex = 74
        Me.lblReportTitle.Text = "Report Title:"
        Me.lblReportTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSortBy
        '
        Me.lblSortBy.AutoSize = True
        Me.lblSortBy.Location = New System.Drawing.Point(53, 66)
        Me.lblSortBy.Name = "lblSortBy"
        Me.lblSortBy.Size = New System.Drawing.Size(72, 13)
        Me.lblSortBy.TabIndex = 73
        Me.lblSortBy.Text = "Sample Type:"
        Me.lblSortBy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcboType
        '
        Me.qcboType.AssociateLabel = Nothing
        Me.qcboType.AssociateLabelAutoSize = False
        Me.qcboType.AssociateLabelHighlightOnFocus = False
        Me.qcboType.AssociateLabelPadding = 0
        Me.qcboType.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboType.AssociateLabelText = Nothing
        Me.qcboType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcboType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcboType.BackColor = System.Drawing.Color.White
        Me.qcboType.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboType.Editable = True
        Me.qcboType.FormattingEnabled = True
        Me.qcboType.GrowOnGotFocus = False
        Me.qcboType.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.No
        Me.qcboType.HasAssociateLabel = False
        Me.qcboType.IsMasterFile = False
        Me.qcboType.ItemHeight = 13
        Me.qcboType.Location = New System.Drawing.Point(128, 63)
        Me.qcboType.MaxLength = 2
        Me.qcboType.Name = "qcboType"
        Me.qcboType.Size = New System.Drawing.Size(44, 21)
        Me.qcboType.TabIndex = 72
        '
        'ucPMTEST
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qtxtReportTitle)
        Me.Controls.Add(Me.lblReportTitle)
        Me.Controls.Add(Me.lblSortBy)
        Me.Controls.Add(Me.qcboType)
        Me.Name = "ucPMTEST"
        Me.Size = New System.Drawing.Size(655, 125)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents qtxtReportTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblReportTitle As System.Windows.Forms.Label
    Friend WithEvents lblSortBy As System.Windows.Forms.Label
    Friend WithEvents qcboType As TELTANORSystem.GUI.Controls.TELTANORComboBox
End Class

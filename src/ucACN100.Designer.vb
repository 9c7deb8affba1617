<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucACN100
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
        Me.qtxtReportTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.lblReportTitle = New System.Windows.Forms.Label
        Me.lblSortBy = New System.Windows.Forms.Label
        Me.qcboSort = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qdateLastUsed = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.TeltanorLabel23 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qchkInclDetail = New TELTANORSystem.GUI.Controls.TELTANORCheckBox
        Me.qlblYr = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtBxYr = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.UcMFConversionID1 = New TalnoLio.ucMFConversionID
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
        Me.qtxtReportTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Full
        Me.qtxtReportTitle.Editable = True
        Me.qtxtReportTitle.EnforceLowerCase = False
        Me.qtxtReportTitle.EnforceNormalCase = False
        Me.qtxtReportTitle.EnforceUpperCase = False
        Me.qtxtReportTitle.HasAssociateLabel = False
        Me.qtxtReportTitle.Location = New System.Drawing.Point(133, 17)
        Me.qtxtReportTitle.MaxLength = 30
        Me.qtxtReportTitle.MoneyPrecision = 2
        Me.qtxtReportTitle.Name = "qtxtReportTitle"
        Me.qtxtReportTitle.Size = New System.Drawing.Size(377, 20)
        Me.qtxtReportTitle.TabIndex = 0
        '
        'lblReportTitle
        '
        Me.lblReportTitle.Location = New System.Drawing.Point(40, 20)
        Me.lblReportTitle.Name = "lblReportTitle"
        Me.lblReportTitle.Size = New System.Drawing.Size(90, 13)
        Me.lblReportTitle.TabIndex = 76
        Me.lblReportTitle.Text = "Report Title:"
        Me.lblReportTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSortBy
        '
        Me.lblSortBy.AutoSize = True
        Me.lblSortBy.Location = New System.Drawing.Point(101, 72)
        Me.lblSortBy.Name = "lblSortBy"
        Me.lblSortBy.Size = New System.Drawing.Size(29, 13)
        Me.lblSortBy.TabIndex = 78
        Me.lblSortBy.Text = "Sort:"
        Me.lblSortBy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcboSort
        '
        Me.qcboSort.AssociateLabel = Nothing
        Me.qcboSort.AssociateLabelAutoSize = False
        Me.qcboSort.AssociateLabelHighlightOnFocus = False
        Me.qcboSort.AssociateLabelPadding = 0
        Me.qcboSort.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboSort.AssociateLabelText = Nothing
        Me.qcboSort.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcboSort.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcboSort.BackColor = System.Drawing.Color.White
        Me.qcboSort.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboSort.Editable = True
        Me.qcboSort.FormattingEnabled = True
        Me.qcboSort.GrowOnGotFocus = False
        Me.qcboSort.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboSort.HasAssociateLabel = False
        Me.qcboSort.IsMasterFile = False
        Me.qcboSort.ItemHeight = 13
        Me.qcboSort.Location = New System.Drawing.Point(133, 69)
        Me.qcboSort.MaxLength = 2
        Me.qcboSort.Name = "qcboSort"
        Me.qcboSort.Size = New System.Drawing.Size(123, 21)
        Me.qcboSort.TabIndex = 2
        '
        'qdateLastUsed
        '
        Me.qdateLastUsed.AssociateLabel = Nothing
        Me.qdateLastUsed.AssociateLabelAutoSize = False
        Me.qdateLastUsed.AssociateLabelHighlightOnFocus = False
        Me.qdateLastUsed.AssociateLabelPadding = 0
        Me.qdateLastUsed.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdateLastUsed.AssociateLabelText = Nothing
        Me.qdateLastUsed.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateLastUsed.ChangeBackColorOnFocus = True
        Me.qdateLastUsed.CustomFormat = "MM/dd/yyyy"
        Me.qdateLastUsed.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.NoSpec
        Me.qdateLastUsed.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MMDDCCYY
        Me.qdateLastUsed.Editable = True
        Me.qdateLastUsed.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateLastUsed.HasAssociateLabel = False
        Me.qdateLastUsed.Location = New System.Drawing.Point(133, 128)
        Me.qdateLastUsed.Name = "qdateLastUsed"
        Me.qdateLastUsed.Size = New System.Drawing.Size(98, 20)
        Me.qdateLastUsed.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Default
        Me.qdateLastUsed.TabIndex = 4
        Me.qdateLastUsed.TabStop = False
        Me.qdateLastUsed.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel23
        '
        Me.TeltanorLabel23.AutoSize = True
        Me.TeltanorLabel23.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel23.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel23.Location = New System.Drawing.Point(46, 132)
        Me.TeltanorLabel23.Name = "TeltanorLabel23"
        Me.TeltanorLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.Size = New System.Drawing.Size(84, 13)
        Me.TeltanorLabel23.TabIndex = 440
        Me.TeltanorLabel23.Text = "Last Used Date:"
        Me.TeltanorLabel23.WillDrawBorder = True
        '
        'qchkInclDetail
        '
        Me.qchkInclDetail.AutoSize = True
        Me.qchkInclDetail.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkInclDetail.Editable = True
        Me.qchkInclDetail.Location = New System.Drawing.Point(53, 154)
        Me.qchkInclDetail.Name = "qchkInclDetail"
        Me.qchkInclDetail.Size = New System.Drawing.Size(94, 17)
        Me.qchkInclDetail.TabIndex = 5
        Me.qchkInclDetail.Text = "Include Detail:"
        Me.qchkInclDetail.UseVisualStyleBackColor = True
        '
        'qlblYr
        '
        Me.qlblYr.AutoSize = True
        Me.qlblYr.BorderColor = System.Drawing.Color.Blue
        Me.qlblYr.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblYr.BorderWidth = CType(1.3!, Single)
        Me.qlblYr.Location = New System.Drawing.Point(98, 46)
        Me.qlblYr.Name = "qlblYr"
        Me.qlblYr.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblYr.Size = New System.Drawing.Size(32, 13)
        Me.qlblYr.TabIndex = 443
        Me.qlblYr.Text = "Year:"
        Me.qlblYr.WillDrawBorder = True
        '
        'qtxtBxYr
        '
        Me.qtxtBxYr.AllowNegativeNumbers = False
        Me.qtxtBxYr.AssociateLabel = Nothing
        Me.qtxtBxYr.AssociateLabelAutoSize = False
        Me.qtxtBxYr.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxYr.AssociateLabelPadding = 0
        Me.qtxtBxYr.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBxYr.AssociateLabelText = Nothing
        Me.qtxtBxYr.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxYr.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxYr.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxYr.ChangeBackColorOnFocus = True
        Me.qtxtBxYr.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Full
        Me.qtxtBxYr.Editable = True
        Me.qtxtBxYr.EnforceLowerCase = False
        Me.qtxtBxYr.EnforceNormalCase = False
        Me.qtxtBxYr.EnforceUpperCase = False
        Me.qtxtBxYr.HasAssociateLabel = False
        Me.qtxtBxYr.Location = New System.Drawing.Point(133, 43)
        Me.qtxtBxYr.MaxLength = 2
        Me.qtxtBxYr.MoneyPrecision = 2
        Me.qtxtBxYr.Name = "qtxtBxYr"
        Me.qtxtBxYr.Size = New System.Drawing.Size(34, 20)
        Me.qtxtBxYr.TabIndex = 1
        '
        'UcMFConversionID1
        '
        Me.UcMFConversionID1.Count = 5
        Me.UcMFConversionID1.CurrDataTable = Nothing
        Me.UcMFConversionID1.CurrDist = Nothing
        Me.UcMFConversionID1.CurrFY = Nothing
        Me.UcMFConversionID1.Location = New System.Drawing.Point(17, 96)
        Me.UcMFConversionID1.Name = "UcMFConversionID1"
        Me.UcMFConversionID1.Size = New System.Drawing.Size(515, 26)
        Me.UcMFConversionID1.TabIndex = 3
        '
        'ucACN100
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qlblYr)
        Me.Controls.Add(Me.qtxtBxYr)
        Me.Controls.Add(Me.qchkInclDetail)
        Me.Controls.Add(Me.qdateLastUsed)
        Me.Controls.Add(Me.TeltanorLabel23)
        Me.Controls.Add(Me.UcMFConversionID1)
        Me.Controls.Add(Me.lblSortBy)
        Me.Controls.Add(Me.qcboSort)
        Me.Controls.Add(Me.qtxtReportTitle)
        Me.Controls.Add(Me.lblReportTitle)
        Me.Name = "ucACN100"
        Me.Size = New System.Drawing.Size(555, 208)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qtxtReportTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblReportTitle As System.Windows.Forms.Label
    Friend WithEvents lblSortBy As System.Windows.Forms.Label
    Friend WithEvents qcboSort As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents UcMFConversionID1 As TalnoLio.ucMFConversionID
    Friend WithEvents qdateLastUsed As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel23 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qchkInclDetail As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents qlblYr As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBxYr As TELTANORSystem.GUI.Controls.TELTANORTextBox
End Class
